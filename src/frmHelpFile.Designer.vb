Partial Public Class frmHelpFile
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mmMain As System.Windows.Forms.MainMenu
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents hlpPrvHelpFile As System.Windows.Forms.HelpProvider
    '----------------------------------------------
    '** NOTE: The following procedure is required by the Windows Form Designer
    '** It can be modified using the Windows Form Designer.
    '** Do not modify it using the code editor.
    '----------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mmMain = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuItmHtmTOC = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuItmChmTOC = New System.Windows.Forms.MenuItem
        Me.mnuItmChmFind = New System.Windows.Forms.MenuItem
        Me.mnuItmChmIndex = New System.Windows.Forms.MenuItem
        Me.mnuItmOnlineHelp = New System.Windows.Forms.MenuItem
        Me.hlpPrvHelpFile = New System.Windows.Forms.HelpProvider
        Me.txtName = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbtnGarnelinHelp = New System.Windows.Forms.RadioButton
        Me.rbtnFormsHelp = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.hlpPopUp = New System.Windows.Forms.HelpProvider
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mmMain
        '
        Me.mmMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.mnuItmOnlineHelp})
        Me.MenuItem1.Text = "Help"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem5})
        Me.MenuItem2.Text = "Offline"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuItmHtmTOC})
        Me.MenuItem4.Text = "Htm"
        '
        'mnuItmHtmTOC
        '
        Me.mnuItmHtmTOC.Index = 0
        Me.mnuItmHtmTOC.Text = "TOC"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuItmChmTOC, Me.mnuItmChmFind, Me.mnuItmChmIndex})
        Me.MenuItem5.Text = "Chm"
        '
        'mnuItmChmTOC
        '
        Me.mnuItmChmTOC.Index = 0
        Me.mnuItmChmTOC.Text = "TOC"
        '
        'mnuItmChmFind
        '
        Me.mnuItmChmFind.Index = 1
        Me.mnuItmChmFind.Text = "Find"
        '
        'mnuItmChmIndex
        '
        Me.mnuItmChmIndex.Index = 2
        Me.mnuItmChmIndex.Text = "Index"
        '
        'mnuItmOnlineHelp
        '
        Me.mnuItmOnlineHelp.Index = 1
        Me.mnuItmOnlineHelp.Text = "Online"
        '
        'hlpPrvHelpFile
        '
        Me.hlpPrvHelpFile.HelpNamespace = "Help\VB.chm"
        '
        'txtName
        '
        Me.hlpPrvHelpFile.SetHelpKeyword(Me.txtName, "help_on_name.htm")
        Me.hlpPrvHelpFile.SetHelpNavigator(Me.txtName, System.Windows.Forms.HelpNavigator.Topic)
        Me.hlpPrvHelpFile.SetHelpString(Me.txtName, "")
        Me.txtName.Location = New System.Drawing.Point(64, 110)
        Me.txtName.Name = "txtName"
        Me.hlpPrvHelpFile.SetShowHelp(Me.txtName, True)
        Me.hlpPopUp.SetShowHelp(Me.txtName, False)
        Me.txtName.Size = New System.Drawing.Size(160, 21)
        Me.txtName.TabIndex = 6
        Me.txtName.Text = "Press F1 for help"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbtnGarnelinHelp, Me.rbtnFormsHelp})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 88)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose An Implementation To Handle Help File Invocation"
        '
        'rbtnGarnelinHelp
        '
        Me.hlpPopUp.SetHelpString(Me.rbtnGarnelinHelp, "By selecting this option, all Help files will be launched by a custom method I ar" & _
                "bitrarily devised called ShowHelp found in the Help class of the Garnelin namesp" & _
                "ace. It makes use of the System.Diagnostics.Process class to maintain a handle t" & _
                "o the help file, thereby providing us the option to close it when our applicatio" & _
                "n exits. The implementaion can be improved by leaps and bounds with more effort," & _
                " which I lazily decide not to for the moment. You could probably do better. Give" & _
                " it a shot!")
        Me.rbtnGarnelinHelp.Location = New System.Drawing.Point(16, 64)
        Me.rbtnGarnelinHelp.Name = "rbtnGarnelinHelp"
        Me.hlpPopUp.SetShowHelp(Me.rbtnGarnelinHelp, True)
        Me.rbtnGarnelinHelp.Size = New System.Drawing.Size(296, 16)
        Me.rbtnGarnelinHelp.TabIndex = 1
        Me.rbtnGarnelinHelp.Text = "GarneLin.Help.ShowHelp"
        '
        'rbtnFormsHelp
        '
        Me.rbtnFormsHelp.Checked = True
        Me.hlpPopUp.SetHelpString(Me.rbtnFormsHelp, "By selecting this option, programmatic launches of help files will be carried out " & _
                "by the Help.Showhelp method provided in the System.Windows.Forms namespace. The " & _
                "drawback of this method is that it does not maintain a handle to the launched fi" & _
                "le after spawning it. Try closing this form after the Help file is displayed. Yo" & _
                "u will find that the Help file remains open.")
        Me.rbtnFormsHelp.Location = New System.Drawing.Point(16, 32)
        Me.rbtnFormsHelp.Name = "rbtnFormsHelp"
        Me.hlpPopUp.SetShowHelp(Me.rbtnFormsHelp, True)
        Me.rbtnFormsHelp.Size = New System.Drawing.Size(296, 16)
        Me.rbtnFormsHelp.TabIndex = 0
        Me.rbtnFormsHelp.TabStop = True
        Me.rbtnFormsHelp.Text = "System.Windows.Forms.Help.ShowHelp"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Navigate to Help->Online....will take you to an online web page which may be your" & _
            " online help domain. It is invoked using the shared Help.ShowHelp method"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(280, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Navigate to Help->Online....will take you to an online web page which may be your" & _
            " online help domain. It is invoked using the shared GarneLin.Help.ShowHelp metho" & _
            "d which returns a handle to your browser throught a Diagnostics.Process Object."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Name"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(64, 152)
        Me.txtCity.Name = "txtCity"
        Me.hlpPrvHelpFile.SetShowHelp(Me.txtCity, True)
        Me.txtCity.Size = New System.Drawing.Size(160, 21)
        Me.txtCity.TabIndex = 8
        Me.txtCity.Text = "Press F1 for help"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "City"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(64, 192)
        Me.txtPhone.Name = "txtPhone"
        Me.hlpPrvHelpFile.SetShowHelp(Me.txtPhone, True)
        Me.txtPhone.Size = New System.Drawing.Size(160, 21)
        Me.txtPhone.TabIndex = 10
        Me.txtPhone.Text = "Press F1 for help"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Phone"
        '
        'frmHelpFile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(472, 313)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtPhone, Me.Label5, Me.txtCity, Me.Label4, Me.txtName, Me.Label3, Me.GroupBox1, Me.Label2, Me.Label1})
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.Menu = Me.mmMain
        Me.MinimizeBox = False
        Me.Name = "frmHelpFile"
        Me.hlpPrvHelpFile.SetShowHelp(Me, True)
        Me.Text = "Help File Demo"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuItmOnlineHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuItmHtmTOC As MenuItem
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents rbtnFormsHelp As RadioButton
    Friend WithEvents Label4 As Label
    Friend WithEvents rbtnGarnelinHelp As RadioButton
    Friend WithEvents hlpPopUp As HelpProvider
    Friend WithEvents mnuItmChmTOC As MenuItem
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents mnuItmChmFind As MenuItem
    Friend WithEvents Label3 As Label
    Friend WithEvents mnuItmChmIndex As MenuItem
End Class
