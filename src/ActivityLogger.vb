' A form that shows logged text in a rich text box and lets the user print it over several pages
' or save it as RTF. Printing copies the box's plain text into a field, then each PrintPage call
' draws as much as fits and trims that field until nothing remains.
Imports System.Drawing.Printing
Imports System.IO

Public Class ActivityLogger

  Private StringToPrint As String

  Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
    Me.Close()
  End Sub

  Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
    StringToPrint = rtcLogger.Text
    PrintDocument1.Print()
  End Sub

  ' used above in btnPrint_Click
  Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
    Dim charactersOnPage As Integer = 0
    Dim linesPerPage As Integer = 0
    Dim sf As New StringFormat()
    Dim boundsFont As Font = rtcLogger.Font
    Dim r As RectangleF = New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top,
                                         e.MarginBounds.Width, e.MarginBounds.Height)
    ' The measured area is one font line shorter than the drawn rectangle, so the text counted for
    ' this page fits inside it.
    Dim textSize As SizeF = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height _
        - boundsFont.GetHeight(e.Graphics))
    sf.Trimming = StringTrimming.Word

    e.Graphics.MeasureString(StringToPrint, boundsFont, textSize, sf,
                             charactersOnPage, linesPerPage)

    Dim boundedText As String = StringToPrint.Substring(0, charactersOnPage)

    ' Draws the string to the document. 
    e.Graphics.DrawString(boundedText, boundsFont, Brushes.Black, r, sf)

    ' Remove the portion of the text that has already been printed.
    If charactersOnPage < StringToPrint.Length Then
      ' With 5000 characters and 1800 fitting, the field keeps the last 3200 and another page is
      ' requested.
      StringToPrint = StringToPrint.Substring(charactersOnPage)
      e.HasMorePages = True
    Else
      e.HasMorePages = False
    End If
  End Sub

  Private Sub ActivityLogger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    btnPrint.BackColor = CommonStuff.GarmeLixBlue
    btnPrint.ForeColor = Color.White
    btnSave.BackColor = CommonStuff.GarmeLixBlue
    btnSave.ForeColor = Color.White

  End Sub

  Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
    ' Writes the RTF markup, not plain text, and replaces any earlier file at that path.
    File.WriteAllText(CommonStuff.LogOutput + "\ActivityLogger.rtf", rtcLogger.Rtf)
  End Sub
End Class
