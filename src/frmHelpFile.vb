Imports System.ComponentModel
Partial Public Class frmHelpFile
    'Processes launched by the custom help implementation
    Private procList As New ArrayList

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for its COM-based features, so Main keeps
    ''' STAThread.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New frmHelpFile())
    End Sub

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only the custom launcher's Process goes into procList. A page opened through the built-in
    ''' Help.ShowHelp is not tracked and stays open after the form closes.
    ''' </summary>
    Private Sub mnuItmOnlineHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItmOnlineHelp.Click

        '** Here we are only handling file launching using the 2 methods detailed above.

        '** VB.Net 2003 has library support for Browser launch by setting the help file to browser
        '** url in the property page. But VB.net 2002 does not provide this support. So simply
        '** opens a web page. (If you close this form the web page will remain open)
        If rbtnFormsHelp.Checked Then
            '** In VB.Net namespace System.Windows.Forms the method show help of the Help class
            '** is overloaded. In this overload of ShowHelp we give it a Control and a url.
            Help.ShowHelp(Me, "http://www.codeproject.com")
        ElseIf rbtnGarnelinHelp.Checked Then
            '** Here we implement a class Help in namespace GarneLin. It's Shared Help.ShowHelp
            '** method will launch a page with a handle returned to the invoking code.
            Me.procList.Add(GarneLin.Help.ShowHelp("http://www.codeproject.com"))
        End If
    End Sub
    ''' <summary>
    ''' Ends every help process the custom launcher tracked. An empty list runs the loop zero times,
    ''' and Nothing entries are skipped inside CloseHelp.
    ''' </summary>
    Private Sub frmHelpFile_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not procList Is Nothing Then
            Dim nHandle As Integer
            For nHandle = 0 To Me.procList.Count - 1
                '** The following method can close the help files handled by ShowHelp in Garnelin.Help
                GarneLin.Help.CloseHelp(procList(nHandle))
            Next
        End If
    End Sub

    ''' <summary>
    ''' The HTML page path is relative, so it is resolved against the working directory at launch.
    ''' </summary>
    Private Sub mnuItmHtmTOC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItmHtmTOC.Click

        '** We launch an offline help file.
        '** Here we only handle launching using the implementations discussed above. We do not
        '** handle VB.Net  or 2003 library support for help file launching.
        If rbtnFormsHelp.Checked Then
            '** In VB.Net namespace System.Windows.Forms the method show help of the Help class
            '** is overloaded. In this overload of ShowHelp we give it a Control and a help file name.
            '** We also give it a HelpNavigator which tells the method where in the file
            '** to land.
            Help.ShowHelp(Me, "Help\index.htm", HelpNavigator.TableOfContents)
        ElseIf rbtnGarnelinHelp.Checked Then
            '** Here we implement a class Help in namespace GarneLin. It's Shared Help.ShowHelp
            '** method will launch a page with a handle returned to the invoking code.
            Me.procList.Add(GarneLin.Help.ShowHelp("Help\index.htm"))
        End If
    End Sub

    Private Sub mnuItmChmFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuItmChmFind.Click
        ' CHM help always uses the built-in launcher whichever radio button is checked, so these
        ' windows are never closed with the form.
        Help.ShowHelp(Me, "Help\VB.chm", HelpNavigator.Find)
    End Sub
    Private Sub mnuItmChmTOC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuItmChmTOC.Click
        Help.ShowHelp(Me, "Help\VB.chm", HelpNavigator.TableOfContents)
    End Sub
    Private Sub mnuItmChmIndex_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuItmChmIndex.Click
        Help.ShowHelp(Me, "Help\VB.chm", HelpNavigator.Index)
    End Sub
End Class
