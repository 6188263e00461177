Imports System.Drawing.Printing
Imports System.IO
Imports Xunit

' Mono's Windows Forms and its printer list are not thread-safe.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ActivityLoggerTests

  ''' <summary>
  ''' Same path the Save button writes to, so tests can read back and remove what it wrote.
  ''' </summary>
  Private Shared ReadOnly RtfFile As String = Path.Combine(CommonStuff.LogOutput, "ActivityLogger.rtf")

  ' Opens the form as the program does; Load runs and the buttons take clicks once it is shown.
  Private Shared Function OpenLogger() As ActivityLogger
    Dim logger As New ActivityLogger()
    logger.Show()
    Return logger
  End Function

  <Fact>
  Public Sub StartGivesSaveAndPrintTheBlue()
    Using logger = OpenLogger()
      Assert.Equal(CommonStuff.GarmeLixBlue, logger.btnSave.BackColor)
      Assert.Equal(CommonStuff.GarmeLixBlue, logger.btnPrint.BackColor)
    End Using
  End Sub

  <Fact>
  Public Sub SaveWritesTheLogAndOverwritesTheLastOne()
    Using logger = OpenLogger()
      Try
        ' Plain ASCII words stay readable inside the saved RTF, so Contains can find each line.
        logger.rtcLogger.Text = "first line of the log" & vbLf & "second line of the log"
        logger.btnSave.PerformClick()
        Dim saved As String = File.ReadAllText(RtfFile)
        Assert.Contains("first line of the log", saved)
        Assert.Contains("second line of the log", saved)

        logger.rtcLogger.Text = "another log"
        logger.btnSave.PerformClick()
        saved = File.ReadAllText(RtfFile)
        Assert.Contains("another log", saved)
        ' The old text being gone shows the second save replaced the file rather than appending to
        ' it.
        Assert.DoesNotContain("first line of the log", saved)
      Finally
        ' Removed even when an assertion fails, so no test file is left in the user's Documents
        ' folder.
        File.Delete(RtfFile)
      End Try
    End Using
  End Sub

  <Fact>
  Public Sub CloseClosesTheForm()
    ' No Using here, because closing a shown modeless form disposes it, which IsDisposed then
    ' checks.
    Dim logger = OpenLogger()
    logger.btnClose.PerformClick()
    Assert.True(logger.IsDisposed)
  End Sub

  <Fact>
  Public Sub PrintSpreadsALongLogOverPagesAndStartsAgainEachTime()
    Using logger = OpenLogger()
      Dim pages As Integer = 0
      AddHandler logger.PrintDocument1.PrintPage, Sub(sender, e) pages += 1
      ' Renders pages in memory, so no printer is needed and PrintPage still fires once per page.
      logger.PrintDocument1.PrintController = New PreviewPrintController()
      logger.rtcLogger.Text = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "log line " & i))

      logger.btnPrint.PerformClick()
      Dim firstPrint As Integer = pages
      Assert.True(firstPrint > 1)

      pages = 0
      ' The same count again shows printing restarts from the top each time rather than resuming
      ' where the last run stopped.
      logger.btnPrint.PerformClick()
      Assert.Equal(firstPrint, pages)
    End Using
  End Sub
End Class
