Public Module CommonStuff

  ' Back colour of the logger's Print and Save buttons.
  Public ReadOnly GarmeLixBlue As Color = Color.FromArgb(0, 94, 170)

  ' Folder the logger's Save button writes ActivityLogger.rtf into.
  Public ReadOnly LogOutput As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
End Module
