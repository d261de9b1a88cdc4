''' <summary>
''' Checks that the output Help folder holds index.htm and that VB.chm contains the topic, contents
''' and index paths.
''' </summary>
Public Class HelpFilesTests
    <Fact>
    Public Sub OutputHelpHoldsTheTocPageAndTheCompiledHelp()
        Dim help As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help")
        Assert.True(File.Exists(Path.Combine(help, "index.htm")))
        ' ASCII decoding lets the stored paths be found as plain substrings.
        Dim chm As String = Text.Encoding.ASCII.GetString(File.ReadAllBytes(Path.Combine(help, "VB.chm")))
        For Each name As String In {"/index.htm", "/help_on_name.htm", "/VB.hhc", "/VB.hhk"}
            Assert.Contains(name, chm)
        Next
    End Sub
End Class
