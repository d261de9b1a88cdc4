''' <summary>
''' Drives the help form's menu items and checks which external processes they start, using shell
''' scripts from the data folder that report back through files.
''' </summary>
Public Class frmHelpFileTests
    Private ReadOnly data As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")

    ''' <summary>
    ''' Polls every 50 ms until the file exists and is non-empty, throwing TimeoutException after 10
    ''' seconds.
    ''' </summary>
    Private Shared Function WaitForFile(ByVal file As String) As String
        Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
        While Not IO.File.Exists(file) OrElse New FileInfo(file).Length = 0
            If DateTime.Now > deadline Then Throw New TimeoutException(file)
            Threading.Thread.Sleep(50)
        End While
        Return IO.File.ReadAllText(file).Trim()
    End Function

    <Fact>
    Public Sub OnlineWithFormsHelpOpensTheUrlInTheHelpViewer()
        Dim browser As String = Path.Combine(data, "browser.sh")
        ' Deleting the old result keeps WaitForFile from passing on an earlier run's file.
        IO.File.Delete(browser & ".url")
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", browser)
        Using frm As New frmHelpFile()
            frm.mnuItmOnlineHelp.PerformClick()
        End Using
        Assert.Equal("http://www.codeproject.com", WaitForFile(browser & ".url"))
    End Sub

    <Fact>
    Public Sub GarneLinHtmTocIsEndedWhenTheFormCloses()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(dir, "Help"))
        ' The test expects this script, run in place of index.htm, to write its process id to
        ' index.htm.pid.
        IO.File.Copy(Path.Combine(data, "helpwindow.sh"), Path.Combine(dir, "Help", "index.htm"))
        Dim saved As String = Environment.CurrentDirectory
        ' The form is opened with the temporary folder as current directory, which is restored
        ' before the folder is deleted.
        Environment.CurrentDirectory = dir
        Try
            Dim frm As New frmHelpFile()
            frm.Show()
            frm.rbtnGarnelinHelp.Checked = True
            frm.mnuItmHtmTOC.PerformClick()
            Dim proc As Process = Process.GetProcessById(CInt(WaitForFile(Path.Combine(dir, "Help", "index.htm.pid"))))
            Assert.False(proc.HasExited)
            frm.Close()
            ' Closing the form must end the process started from the table-of-contents menu within
            ' five seconds.
            Assert.True(proc.WaitForExit(5000))
        Finally
            Environment.CurrentDirectory = saved
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub CloseHelpSkipsNothingAndExitedProcesses()
        ' Passes if CloseHelp throws nothing for Nothing or for a process that has already exited.
        GarneLin.Help.CloseHelp(Nothing)
        Dim proc As Process = Process.Start(New ProcessStartInfo("true") With {.UseShellExecute = False})
        proc.WaitForExit()
        GarneLin.Help.CloseHelp(proc)
    End Sub
End Class
