Namespace My

  Partial Friend Class MyApplication

    ' Names the form that My.Application's Sub Main opens first.
    Protected Overrides Sub OnCreateMainForm()
      Me.MainForm = Global.Rescue_Locator.ActivityLogger
    End Sub
  End Class
End Namespace
