Partial Public NotInheritable Class MainForm
    ''' <summary>
    ''' Builds the form's controls and attaches every event handler in code rather than through
    ''' Handles clauses. A handler that also declared Handles for the same event would run twice.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' This must come after InitializeComponent, because the control fields are Nothing until
        ' then and AddHandler on them would throw. It also means property values set during
        ' InitializeComponent, such as initial Checked or Text, raise nothing into these handlers.
        AddHandler MyBase.FormClosing, AddressOf MainForm_FormClosing
        ' Load is raised when the form is first shown, after this constructor has finished, so
        ' attaching it here is early enough.
        AddHandler MyBase.Load, AddressOf MainForm_Load
        AddHandler Button1.Click, AddressOf Button1_Click
        AddHandler ChangeIconBtn.Click, AddressOf ChangeIconBtn_Click
        AddHandler local.CheckedChanged, AddressOf local_CheckedChanged
        AddHandler web.CheckedChanged, AddressOf web_CheckedChanged
        AddHandler http.CheckedChanged, AddressOf http_CheckedChanged
        AddHandler splash_custom.CheckedChanged, AddressOf splash_custom_CheckedChanged
        AddHandler splash_default.CheckedChanged, AddressOf splash_default_CheckedChanged
        AddHandler Button5.Click, AddressOf Button5_Click
        ' KeyPress only sees typed characters. Text that arrives by paste or by assignment in code
        ' reaches only TextChanged and Leave, so those two handlers see every value the box can
        ' end up with.
        AddHandler PkgBlock2.TextChanged, AddressOf PkgBlock2_TextChanged
        AddHandler PkgBlock2.KeyPress, AddressOf PkgBlock2_KeyPress
        AddHandler PkgBlock2.Leave, AddressOf PkgBlock2_Leave
        AddHandler PkgBlock3.TextChanged, AddressOf PkgBlock3_TextChanged
        AddHandler PkgBlock3.KeyPress, AddressOf PkgBlock3_KeyPress
        AddHandler PkgBlock3.Leave, AddressOf PkgBlock3_Leave
        AddHandler PkgBlock1.TextChanged, AddressOf PkgBlock1_TextChanged
        AddHandler PkgBlock1.KeyPress, AddressOf PkgBlock1_KeyPress
        AddHandler PkgBlock1.Leave, AddressOf PkgBlock1_Leave
        AddHandler AboutTextBox.TextChanged, AddressOf AboutTextBox_TextChanged
        AddHandler AboutTextBox.Leave, AddressOf AboutTextBox_Leave
        AddHandler VersionNameText.TextChanged, AddressOf VersionNameText_TextChanged
        AddHandler permissions_btn.Click, AddressOf permissions_btn_Click
        AddHandler ProImageBox.Click, AddressOf ProImageBox_Click
        AddHandler ProImageBox.MouseEnter, AddressOf ProImageBox_MouseEnter
        AddHandler ProImageBox.MouseLeave, AddressOf ProImageBox_MouseLeave
        AddHandler GenApkBtn.Click, AddressOf GenApkBtn_Click
        AddHandler Button7.Click, AddressOf Button7_Click
        AddHandler err_page_custom.CheckedChanged, AddressOf err_page_custom_CheckedChanged
        AddHandler err_page_default.CheckedChanged, AddressOf err_page_default_CheckedChanged
        AddHandler pbarFromFilesBtn.Click, AddressOf pbarFromFilesBtn_Click
        AddHandler pbarPicker.SelectedIndexChanged, AddressOf pbarPicker_SelectedIndexChanged
        AddHandler GooglePlayLogo.Click, AddressOf GooglePlayLogo_Click
        AddHandler PictureBox11.Click, AddressOf PictureBox11_Click
        ' The same split applies here: KeyPress covers typing, and TextChanged covers every change
        ' to the text.
        AddHandler VersionCodeText.TextChanged, AddressOf VersionCodeText_TextChanged
        AddHandler VersionCodeText.KeyPress, AddressOf VersionCodeText_KeyPress
        AddHandler AboutToolStripMenuItem1.Click, AddressOf AboutToolStripMenuItem1_Click
        AddHandler DebugToolStripMenuItem.Click, AddressOf DebugToolStripMenuItem_Click
        AddHandler ReleaseToolStripMenuItem.Click, AddressOf ReleaseToolStripMenuItem_Click
        AddHandler Button3.Click, AddressOf Button3_Click
        AddHandler admob_config_btn.Click, AddressOf admob_config_btn_Click
        ' Click, unlike CheckedChanged, is raised by the user clicking, not by code setting
        ' Checked. Restoring these buttons' state in code does not run these handlers.
        AddHandler admob_btn0.Click, AddressOf admob_btn0_Click
        AddHandler admob_btn1.Click, AddressOf admob_btn1_Click
        AddHandler duration.KeyPress, AddressOf duration_KeyPress
        AddHandler BuyProToolStripMenuItem.Click, AddressOf BuyProToolStripMenuItem_Click
        AddHandler ActivateNowToolStripMenuItem.Click, AddressOf ActivateNowToolStripMenuItem_Click
        AddHandler NewToolStripMenuItem.Click, AddressOf NewToolStripMenuItem_Click
        AddHandler ExitToolStripMenuItem.Click, AddressOf ExitToolStripMenuItem_Click
        AddHandler OnlineHelpToolStripMenuItem1.Click, AddressOf OnlineHelpToolStripMenuItem1_Click
        AddHandler WriteToUsToolStripMenuItem.Click, AddressOf WriteToUsToolStripMenuItem_Click
        AddHandler OnlineFAQsToolStripMenuItem.Click, AddressOf OnlineFAQsToolStripMenuItem_Click
        AddHandler SaveToolStripMenuItem.Click, AddressOf SaveToolStripMenuItem_Click
        AddHandler OpenToolStripMenuItem.Click, AddressOf OpenToolStripMenuItem_Click
        AddHandler CheckForUpdatesToolStripMenuItem1.Click, AddressOf CheckForUpdatesToolStripMenuItem1_Click
        AddHandler CommunityForumsToolStripMenuItem.Click, AddressOf CommunityForumsToolStripMenuItem_Click
        AddHandler pushproicon.Click, AddressOf pushproicon_Click
        AddHandler pushconfbtn.Click, AddressOf pushconfbtn_Click
        AddHandler SigningKeystoreToolStripMenuItem.Click, AddressOf SigningKeystoreToolStripMenuItem_Click
        AddHandler DocumentationToolStripMenuItem.Click, AddressOf DocumentationToolStripMenuItem_Click
        AddHandler EnglishToolStripMenuItem.Click, AddressOf EnglishToolStripMenuItem_Click
        AddHandler SpanishToolStripMenuItem.Click, AddressOf SpanishToolStripMenuItem_Click
        AddHandler ArabicToolStripMenuItem.Click, AddressOf ArabicToolStripMenuItem_Click
        AddHandler ItalianToolStripMenuItem.Click, AddressOf ItalianToolStripMenuItem_Click
        AddHandler FrenchToolStripMenuItem.Click, AddressOf FrenchToolStripMenuItem_Click
        AddHandler crossOriginCheck.CheckedChanged, AddressOf crossOriginCheck_CheckedChanged
        AddHandler fileAccessCheck.CheckedChanged, AddressOf fileAccessCheck_CheckedChanged
        AddHandler CheckJavaVersionToolStripMenuItem.Click, AddressOf CheckJavaVersionToolStripMenuItem_Click
        AddHandler BuildAPKToolStripMenuItem.Click, AddressOf BuildAPKToolStripMenuItem_Click
        AddHandler IconBarUpdate.Click, AddressOf IconBarUpdate_Click
        AddHandler IconBarAbout.Click, AddressOf IconBarAbout_Click
        AddHandler IconBarSupport.Click, AddressOf IconBarSupport_Click
        AddHandler Icon_Bar_Community.Click, AddressOf Icon_Bar_Community_Click
        AddHandler IconBarDocumentation.Click, AddressOf IconBarDocumentation_Click
        AddHandler httpsOnlyCheck.CheckedChanged, AddressOf httpsOnlyCheck_CheckedChanged
        ' Enter on a GroupBox is raised when focus moves to one of its child controls, not when
        ' the mouse moves over it.
        AddHandler GroupBox3.Enter, AddressOf GroupBox3_Enter
        AddHandler NavConfigBtn.Click, AddressOf NavConfigBtn_Click
        AddHandler confNavBtn0.Click, AddressOf confNavBtn0_Click
        AddHandler confNavBtn1.Click, AddressOf confNavBtn1_Click
        AddHandler ColorConfigBtn.Click, AddressOf ColorConfigBtn_Click
        ' Click is used here, so only a user toggle runs the handler. A Checked value set in code
        ' does not.
        AddHandler pullRefreshCheck.Click, AddressOf pullRefreshCheck_Click
        AddHandler pbarDefault.Click, AddressOf pbarDefault_Click
        AddHandler pbarCustom.Click, AddressOf pbarCustom_Click
        AddHandler pushbtn0.Click, AddressOf pushbtn0_Click
        AddHandler pushbtn1.Click, AddressOf pushbtn1_Click
        AddHandler colorproicon.Click, AddressOf colorproicon_Click
        AddHandler deepLinkingCheck.Click, AddressOf deepLinkingCheck_Click
        AddHandler GenAabBtn.Click, AddressOf GenAabBtn_Click
    End Sub

End Class
