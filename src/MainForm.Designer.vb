<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.local = New System.Windows.Forms.RadioButton()
        Me.web = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UrlTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.http = New System.Windows.Forms.RadioButton()
        Me.https = New System.Windows.Forms.RadioButton()
        Me.appinfo = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AppTitleBox = New System.Windows.Forms.TextBox()
        Me.AppIconBox = New System.Windows.Forms.PictureBox()
        Me.ChangeIconBtn = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PkgBlock1 = New System.Windows.Forms.TextBox()
        Me.dot = New System.Windows.Forms.Label()
        Me.PkgBlock2 = New System.Windows.Forms.TextBox()
        Me.PkgBlock3 = New System.Windows.Forms.TextBox()
        Me.pname = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.VersionNameText = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.VersionCodeText = New System.Windows.Forms.TextBox()
        Me.permissions_btn = New System.Windows.Forms.Button()
        Me.metadata = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.portrait = New System.Windows.Forms.RadioButton()
        Me.landscape = New System.Windows.Forms.RadioButton()
        Me.autorotate = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.AboutTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.sharetext = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AppExitTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ApkOutDir = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GenApkBtn = New System.Windows.Forms.Button()
        Me.GenAabBtn = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.splash_default = New System.Windows.Forms.RadioButton()
        Me.splash_custom = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.duration = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.splashgroup = New System.Windows.Forms.GroupBox()
        Me.splashbox = New System.Windows.Forms.PictureBox()
        Me.progressbox = New System.Windows.Forms.GroupBox()
        Me.pbarDefault = New System.Windows.Forms.RadioButton()
        Me.pbarCustom = New System.Windows.Forms.RadioButton()
        Me.pbarPicker = New System.Windows.Forms.ComboBox()
        Me.pbarFromFilesBtn = New System.Windows.Forms.Button()
        Me.wheelbox = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.err_page_default = New System.Windows.Forms.RadioButton()
        Me.err_page_custom = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ErrPageText = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.adbox = New System.Windows.Forms.GroupBox()
        Me.admob_btn0 = New System.Windows.Forms.RadioButton()
        Me.admob_btn1 = New System.Windows.Forms.RadioButton()
        Me.admob_config_btn = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pushbox = New System.Windows.Forms.GroupBox()
        Me.pushbtn0 = New System.Windows.Forms.RadioButton()
        Me.pushbtn1 = New System.Windows.Forms.RadioButton()
        Me.pushconfbtn = New System.Windows.Forms.Button()
        Me.pushproicon = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.confNavBtn0 = New System.Windows.Forms.RadioButton()
        Me.confNavBtn1 = New System.Windows.Forms.RadioButton()
        Me.NavConfigBtn = New System.Windows.Forms.Button()
        Me.navproicon = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ColorConfigBtn = New System.Windows.Forms.Button()
        Me.colorproicon = New System.Windows.Forms.PictureBox()
        Me.PalleteBoxPrimary = New System.Windows.Forms.PictureBox()
        Me.PalleteBoxDark = New System.Windows.Forms.PictureBox()
        Me.PalleteBoxLight = New System.Windows.Forms.PictureBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.highcache = New System.Windows.Forms.RadioButton()
        Me.defaultcache = New System.Windows.Forms.RadioButton()
        Me.nocache = New System.Windows.Forms.RadioButton()
        Me.IconBarUpdate = New System.Windows.Forms.Button()
        Me.IconBarAbout = New System.Windows.Forms.Button()
        Me.IconBarSupport = New System.Windows.Forms.Button()
        Me.Icon_Bar_Community = New System.Windows.Forms.Button()
        Me.IconBarDocumentation = New System.Windows.Forms.Button()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.extras_box = New System.Windows.Forms.GroupBox()
        Me.toolbarCheck = New System.Windows.Forms.CheckBox()
        Me.liveToolbarTitleCheck = New System.Windows.Forms.CheckBox()
        Me.homeButtonCheck = New System.Windows.Forms.CheckBox()
        Me.gesturezoom = New System.Windows.Forms.CheckBox()
        Me.zoomcheck = New System.Windows.Forms.CheckBox()
        Me.selectcheck = New System.Windows.Forms.CheckBox()
        Me.scrollcheck = New System.Windows.Forms.CheckBox()
        Me.formdatacheck = New System.Windows.Forms.CheckBox()
        Me.fullscreen = New System.Windows.Forms.CheckBox()
        Me.extlinkcheck = New System.Windows.Forms.CheckBox()
        Me.confexitcheck = New System.Windows.Forms.CheckBox()
        Me.gpsPromptCheck = New System.Windows.Forms.CheckBox()
        Me.JsApiCheck = New System.Windows.Forms.CheckBox()
        Me.fileAccessCheck = New System.Windows.Forms.CheckBox()
        Me.crossOriginCheck = New System.Windows.Forms.CheckBox()
        Me.httpsOnlyCheck = New System.Windows.Forms.CheckBox()
        Me.disallow_screenshot = New System.Windows.Forms.CheckBox()
        Me.hideWebViewCheck = New System.Windows.Forms.CheckBox()
        Me.hideMobileUA = New System.Windows.Forms.CheckBox()
        Me.desktopModeCheck = New System.Windows.Forms.CheckBox()
        Me.pullRefreshCheck = New System.Windows.Forms.CheckBox()
        Me.deepLinkingCheck = New System.Windows.Forms.CheckBox()
        Me.pullrefreshproicon = New System.Windows.Forms.PictureBox()
        Me.deeplinkingproicon = New System.Windows.Forms.PictureBox()
        Me.ProImageBox = New System.Windows.Forms.PictureBox()
        Me.GooglePlayLogo = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuildModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReleaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SigningKeystoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuildAPKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckJavaVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyProToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineHelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineFAQsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteToUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunityForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTMLfolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.ApkOutputFolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.wheelchoose = New System.Windows.Forms.OpenFileDialog()
        Me.open_project_dialog = New System.Windows.Forms.OpenFileDialog()
        Me.save_project_dialog = New System.Windows.Forms.SaveFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.timercopy = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.appinfo.SuspendLayout()
        Me.metadata.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.splashgroup.SuspendLayout()
        Me.progressbox.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.adbox.SuspendLayout()
        Me.pushbox.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.extras_box.SuspendLayout()
        CType(Me.AppIconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splashbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wheelbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pushproicon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navproicon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colorproicon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PalleteBoxPrimary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PalleteBoxDark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PalleteBoxLight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pullrefreshproicon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deeplinkingproicon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProImageBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GooglePlayLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.BuildModeToolStripMenuItem, Me.ActivationToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.BuildModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DebugToolStripMenuItem, Me.ReleaseToolStripMenuItem, Me.SigningKeystoreToolStripMenuItem, Me.BuildAPKToolStripMenuItem, Me.CheckJavaVersionToolStripMenuItem})
        Me.ActivationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuyProToolStripMenuItem, Me.ActivateNowToolStripMenuItem})
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.SpanishToolStripMenuItem, Me.ArabicToolStripMenuItem, Me.ItalianToolStripMenuItem, Me.FrenchToolStripMenuItem})
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.OnlineHelpToolStripMenuItem1, Me.OnlineFAQsToolStripMenuItem, Me.WriteToUsToolStripMenuItem, Me.CommunityForumsToolStripMenuItem, Me.DocumentationToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem1, Me.CheckForUpdatesToolStripMenuItem})
        Me.BuildAPKToolStripMenuItem.Text = "Build APK"
        Me.CheckJavaVersionToolStripMenuItem.Text = "Check Java version"
        Me.LanguageToolStripMenuItem.Text = "Language"
        Me.EnglishToolStripMenuItem.Text = "English"
        Me.SpanishToolStripMenuItem.Text = "Español"
        Me.ArabicToolStripMenuItem.Text = "العربية"
        Me.ItalianToolStripMenuItem.Text = "Italiano"
        Me.FrenchToolStripMenuItem.Text = "Français"
        Me.OnlineFAQsToolStripMenuItem.Text = "Online FAQs"
        Me.DocumentationToolStripMenuItem.Text = "Documentation"
        Me.DebugToolStripMenuItem.Checked = True
        Me.EnglishToolStripMenuItem.Checked = True
        Me.CheckForUpdatesToolStripMenuItem.Visible = False
        Me.OpenFileDialog1.Filter = "Images (*.png)|*.png"
        Me.OpenFileDialog2.Filter = "Images (*.png;*.jpg)|*.png;*.jpg;*.jpeg"
        Me.OpenFileDialog3.Filter = "HTML files (*.html;*.htm)|*.html;*.htm"
        Me.wheelchoose.Filter = "Images (*.gif;*.png)|*.gif;*.png"
        Me.open_project_dialog.Filter = "App projects (*.apkproj)|*.apkproj"
        Me.save_project_dialog.Filter = "App projects (*.apkproj)|*.apkproj"
        Me.save_project_dialog.DefaultExt = "apkproj"
        Me.GroupBox1.Location = New System.Drawing.Point(12, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(380, 150)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.local, Me.web, Me.Label1, Me.UrlTextBox, Me.Button1, Me.GroupBox2})
        Me.local.AutoSize = True
        Me.local.Location = New System.Drawing.Point(10, 20)
        Me.local.Name = "local"
        Me.local.Checked = True
        Me.web.AutoSize = True
        Me.web.Location = New System.Drawing.Point(190, 20)
        Me.web.Name = "web"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 48)
        Me.Label1.Name = "Label1"
        Me.UrlTextBox.Location = New System.Drawing.Point(10, 66)
        Me.UrlTextBox.Name = "UrlTextBox"
        Me.UrlTextBox.Size = New System.Drawing.Size(270, 22)
        Me.Button1.Location = New System.Drawing.Point(285, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 24)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 95)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(360, 45)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.http, Me.https})
        Me.http.AutoSize = True
        Me.http.Location = New System.Drawing.Point(10, 17)
        Me.http.Name = "http"
        Me.http.Text = "http://"
        Me.http.Checked = True
        Me.https.AutoSize = True
        Me.https.Location = New System.Drawing.Point(120, 17)
        Me.https.Name = "https"
        Me.https.Text = "https://"
        Me.appinfo.Location = New System.Drawing.Point(12, 185)
        Me.appinfo.Name = "appinfo"
        Me.appinfo.Size = New System.Drawing.Size(380, 215)
        Me.appinfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.AppTitleBox, Me.AppIconBox, Me.ChangeIconBtn, Me.Label11, Me.PkgBlock1, Me.dot, Me.PkgBlock2, Me.PkgBlock3, Me.pname, Me.Label12, Me.VersionNameText, Me.Label13, Me.VersionCodeText, Me.permissions_btn})
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 20)
        Me.Label2.Name = "Label2"
        Me.AppTitleBox.Location = New System.Drawing.Point(10, 38)
        Me.AppTitleBox.Name = "AppTitleBox"
        Me.AppTitleBox.Size = New System.Drawing.Size(260, 22)
        Me.AppIconBox.Location = New System.Drawing.Point(290, 16)
        Me.AppIconBox.Name = "AppIconBox"
        Me.AppIconBox.Size = New System.Drawing.Size(72, 72)
        Me.AppIconBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AppIconBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ChangeIconBtn.Location = New System.Drawing.Point(280, 92)
        Me.ChangeIconBtn.Name = "ChangeIconBtn"
        Me.ChangeIconBtn.Size = New System.Drawing.Size(90, 24)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 66)
        Me.Label11.Name = "Label11"
        Me.PkgBlock1.Location = New System.Drawing.Point(10, 84)
        Me.PkgBlock1.Name = "PkgBlock1"
        Me.PkgBlock1.Size = New System.Drawing.Size(70, 22)
        Me.dot.AutoSize = True
        Me.dot.Location = New System.Drawing.Point(82, 88)
        Me.dot.Name = "dot"
        Me.dot.Text = "."
        Me.PkgBlock2.Location = New System.Drawing.Point(92, 84)
        Me.PkgBlock2.Name = "PkgBlock2"
        Me.PkgBlock2.Size = New System.Drawing.Size(70, 22)
        Me.PkgBlock3.Location = New System.Drawing.Point(174, 84)
        Me.PkgBlock3.Name = "PkgBlock3"
        Me.PkgBlock3.Size = New System.Drawing.Size(70, 22)
        Me.pname.AutoSize = True
        Me.pname.Location = New System.Drawing.Point(10, 110)
        Me.pname.Name = "pname"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 134)
        Me.Label12.Name = "Label12"
        Me.VersionNameText.Location = New System.Drawing.Point(10, 152)
        Me.VersionNameText.Name = "VersionNameText"
        Me.VersionNameText.Size = New System.Drawing.Size(110, 22)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(140, 134)
        Me.Label13.Name = "Label13"
        Me.VersionCodeText.Location = New System.Drawing.Point(140, 152)
        Me.VersionCodeText.Name = "VersionCodeText"
        Me.VersionCodeText.Size = New System.Drawing.Size(110, 22)
        Me.permissions_btn.Location = New System.Drawing.Point(10, 180)
        Me.permissions_btn.Name = "permissions_btn"
        Me.permissions_btn.Size = New System.Drawing.Size(250, 26)
        Me.metadata.Location = New System.Drawing.Point(12, 405)
        Me.metadata.Name = "metadata"
        Me.metadata.Size = New System.Drawing.Size(380, 220)
        Me.metadata.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.portrait, Me.landscape, Me.autorotate, Me.Label18, Me.AboutTextBox, Me.Label14, Me.sharetext, Me.Label4, Me.AppExitTextBox})
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 20)
        Me.Label6.Name = "Label6"
        Me.portrait.AutoSize = True
        Me.portrait.Location = New System.Drawing.Point(10, 38)
        Me.portrait.Name = "portrait"
        Me.portrait.Checked = True
        Me.landscape.AutoSize = True
        Me.landscape.Location = New System.Drawing.Point(130, 38)
        Me.landscape.Name = "landscape"
        Me.autorotate.AutoSize = True
        Me.autorotate.Location = New System.Drawing.Point(250, 38)
        Me.autorotate.Name = "autorotate"
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 66)
        Me.Label18.Name = "Label18"
        Me.AboutTextBox.Location = New System.Drawing.Point(10, 84)
        Me.AboutTextBox.Name = "AboutTextBox"
        Me.AboutTextBox.Size = New System.Drawing.Size(360, 40)
        Me.AboutTextBox.Multiline = True
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 128)
        Me.Label14.Name = "Label14"
        Me.sharetext.Location = New System.Drawing.Point(10, 146)
        Me.sharetext.Name = "sharetext"
        Me.sharetext.Size = New System.Drawing.Size(360, 22)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 172)
        Me.Label4.Name = "Label4"
        Me.AppExitTextBox.Location = New System.Drawing.Point(10, 190)
        Me.AppExitTextBox.Name = "AppExitTextBox"
        Me.AppExitTextBox.Size = New System.Drawing.Size(360, 22)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 632)
        Me.Label3.Name = "Label3"
        Me.ApkOutDir.Location = New System.Drawing.Point(12, 650)
        Me.ApkOutDir.Name = "ApkOutDir"
        Me.ApkOutDir.Size = New System.Drawing.Size(280, 22)
        Me.Button3.Location = New System.Drawing.Point(297, 649)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 24)
        Me.GenApkBtn.Location = New System.Drawing.Point(12, 682)
        Me.GenApkBtn.Name = "GenApkBtn"
        Me.GenApkBtn.Size = New System.Drawing.Size(185, 40)
        Me.GenApkBtn.Text = "Generate APK"
        Me.GenAabBtn.Location = New System.Drawing.Point(207, 682)
        Me.GenAabBtn.Name = "GenAabBtn"
        Me.GenAabBtn.Size = New System.Drawing.Size(185, 40)
        Me.GenAabBtn.Text = "Generate AAB"
        Me.GroupBox4.Location = New System.Drawing.Point(400, 30)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(370, 150)
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.splash_default, Me.splash_custom, Me.Button5, Me.Label8, Me.duration, Me.Label9, Me.splashgroup})
        Me.splash_default.AutoSize = True
        Me.splash_default.Location = New System.Drawing.Point(10, 20)
        Me.splash_default.Name = "splash_default"
        Me.splash_default.Checked = True
        Me.splash_custom.AutoSize = True
        Me.splash_custom.Location = New System.Drawing.Point(120, 20)
        Me.splash_custom.Name = "splash_custom"
        Me.Button5.Location = New System.Drawing.Point(10, 48)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 24)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 84)
        Me.Label8.Name = "Label8"
        Me.duration.Location = New System.Drawing.Point(10, 102)
        Me.duration.Name = "duration"
        Me.duration.Size = New System.Drawing.Size(90, 22)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(105, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "ms"
        Me.splashgroup.Location = New System.Drawing.Point(240, 12)
        Me.splashgroup.Name = "splashgroup"
        Me.splashgroup.Size = New System.Drawing.Size(120, 130)
        Me.splashgroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.splashbox})
        Me.splashbox.Location = New System.Drawing.Point(10, 18)
        Me.splashbox.Name = "splashbox"
        Me.splashbox.Size = New System.Drawing.Size(100, 105)
        Me.splashbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.progressbox.Location = New System.Drawing.Point(400, 185)
        Me.progressbox.Name = "progressbox"
        Me.progressbox.Size = New System.Drawing.Size(370, 100)
        Me.progressbox.Controls.AddRange(New System.Windows.Forms.Control() {Me.pbarDefault, Me.pbarCustom, Me.pbarPicker, Me.pbarFromFilesBtn, Me.wheelbox})
        Me.pbarDefault.AutoSize = True
        Me.pbarDefault.Location = New System.Drawing.Point(10, 20)
        Me.pbarDefault.Name = "pbarDefault"
        Me.pbarDefault.Checked = True
        Me.pbarCustom.AutoSize = True
        Me.pbarCustom.Location = New System.Drawing.Point(10, 48)
        Me.pbarCustom.Name = "pbarCustom"
        Me.pbarPicker.Location = New System.Drawing.Point(120, 18)
        Me.pbarPicker.Name = "pbarPicker"
        Me.pbarPicker.Size = New System.Drawing.Size(130, 22)
        Me.pbarPicker.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pbarPicker.Items.AddRange(New Object() {"Ring", "Dots", "Bars", "Pulse"})
        Me.pbarFromFilesBtn.Location = New System.Drawing.Point(120, 46)
        Me.pbarFromFilesBtn.Name = "pbarFromFilesBtn"
        Me.pbarFromFilesBtn.Size = New System.Drawing.Size(130, 24)
        Me.wheelbox.Location = New System.Drawing.Point(280, 18)
        Me.wheelbox.Name = "wheelbox"
        Me.wheelbox.Size = New System.Drawing.Size(64, 64)
        Me.wheelbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GroupBox6.Location = New System.Drawing.Point(400, 290)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(370, 80)
        Me.GroupBox6.Controls.AddRange(New System.Windows.Forms.Control() {Me.err_page_default, Me.err_page_custom, Me.Label15, Me.ErrPageText, Me.Button7})
        Me.err_page_default.AutoSize = True
        Me.err_page_default.Location = New System.Drawing.Point(10, 20)
        Me.err_page_default.Name = "err_page_default"
        Me.err_page_default.Checked = True
        Me.err_page_custom.AutoSize = True
        Me.err_page_custom.Location = New System.Drawing.Point(120, 20)
        Me.err_page_custom.Name = "err_page_custom"
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "HTML"
        Me.ErrPageText.Location = New System.Drawing.Point(55, 47)
        Me.ErrPageText.Name = "ErrPageText"
        Me.ErrPageText.Size = New System.Drawing.Size(215, 22)
        Me.Button7.Location = New System.Drawing.Point(275, 46)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(85, 24)
        Me.adbox.Location = New System.Drawing.Point(400, 375)
        Me.adbox.Name = "adbox"
        Me.adbox.Size = New System.Drawing.Size(180, 95)
        Me.adbox.Controls.AddRange(New System.Windows.Forms.Control() {Me.admob_btn0, Me.admob_btn1, Me.admob_config_btn, Me.PictureBox3})
        Me.admob_btn0.AutoSize = True
        Me.admob_btn0.Location = New System.Drawing.Point(10, 20)
        Me.admob_btn0.Name = "admob_btn0"
        Me.admob_btn0.Checked = True
        Me.admob_btn1.AutoSize = True
        Me.admob_btn1.Location = New System.Drawing.Point(120, 20)
        Me.admob_btn1.Name = "admob_btn1"
        Me.admob_config_btn.Location = New System.Drawing.Point(10, 52)
        Me.admob_config_btn.Name = "admob_config_btn"
        Me.admob_config_btn.Size = New System.Drawing.Size(110, 26)
        Me.PictureBox3.Location = New System.Drawing.Point(130, 50)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(40, 30)
        Me.pushbox.Location = New System.Drawing.Point(590, 375)
        Me.pushbox.Name = "pushbox"
        Me.pushbox.Size = New System.Drawing.Size(180, 95)
        Me.pushbox.Text = "Push notifications"
        Me.pushbox.Controls.AddRange(New System.Windows.Forms.Control() {Me.pushbtn0, Me.pushbtn1, Me.pushconfbtn, Me.pushproicon})
        Me.pushbtn0.AutoSize = True
        Me.pushbtn0.Location = New System.Drawing.Point(10, 20)
        Me.pushbtn0.Name = "pushbtn0"
        Me.pushbtn0.Checked = True
        Me.pushbtn1.AutoSize = True
        Me.pushbtn1.Location = New System.Drawing.Point(120, 20)
        Me.pushbtn1.Name = "pushbtn1"
        Me.pushconfbtn.Location = New System.Drawing.Point(10, 52)
        Me.pushconfbtn.Name = "pushconfbtn"
        Me.pushconfbtn.Size = New System.Drawing.Size(110, 26)
        Me.pushproicon.Location = New System.Drawing.Point(135, 52)
        Me.pushproicon.Name = "pushproicon"
        Me.pushproicon.Size = New System.Drawing.Size(24, 24)
        Me.GroupBox3.Location = New System.Drawing.Point(400, 475)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(180, 95)
        Me.GroupBox3.Text = "Navigation drawer"
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.confNavBtn0, Me.confNavBtn1, Me.NavConfigBtn, Me.navproicon})
        Me.confNavBtn0.AutoSize = True
        Me.confNavBtn0.Location = New System.Drawing.Point(10, 20)
        Me.confNavBtn0.Name = "confNavBtn0"
        Me.confNavBtn0.Checked = True
        Me.confNavBtn1.AutoSize = True
        Me.confNavBtn1.Location = New System.Drawing.Point(120, 20)
        Me.confNavBtn1.Name = "confNavBtn1"
        Me.NavConfigBtn.Location = New System.Drawing.Point(10, 52)
        Me.NavConfigBtn.Name = "NavConfigBtn"
        Me.NavConfigBtn.Size = New System.Drawing.Size(110, 26)
        Me.navproicon.Location = New System.Drawing.Point(135, 52)
        Me.navproicon.Name = "navproicon"
        Me.navproicon.Size = New System.Drawing.Size(24, 24)
        Me.GroupBox8.Location = New System.Drawing.Point(590, 475)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(180, 95)
        Me.GroupBox8.Text = "Colours"
        Me.GroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.ColorConfigBtn, Me.colorproicon, Me.PalleteBoxPrimary, Me.PalleteBoxDark, Me.PalleteBoxLight})
        Me.ColorConfigBtn.Location = New System.Drawing.Point(10, 20)
        Me.ColorConfigBtn.Name = "ColorConfigBtn"
        Me.ColorConfigBtn.Size = New System.Drawing.Size(110, 26)
        Me.colorproicon.Location = New System.Drawing.Point(135, 20)
        Me.colorproicon.Name = "colorproicon"
        Me.colorproicon.Size = New System.Drawing.Size(24, 24)
        Me.PalleteBoxPrimary.Location = New System.Drawing.Point(10, 55)
        Me.PalleteBoxPrimary.Name = "PalleteBoxPrimary"
        Me.PalleteBoxPrimary.Size = New System.Drawing.Size(30, 30)
        Me.PalleteBoxPrimary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PalleteBoxDark.Location = New System.Drawing.Point(45, 55)
        Me.PalleteBoxDark.Name = "PalleteBoxDark"
        Me.PalleteBoxDark.Size = New System.Drawing.Size(30, 30)
        Me.PalleteBoxDark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PalleteBoxLight.Location = New System.Drawing.Point(80, 55)
        Me.PalleteBoxLight.Name = "PalleteBoxLight"
        Me.PalleteBoxLight.Size = New System.Drawing.Size(30, 30)
        Me.PalleteBoxLight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GroupBox7.Location = New System.Drawing.Point(400, 575)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(370, 70)
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label16, Me.highcache, Me.defaultcache, Me.nocache})
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 18)
        Me.Label16.Name = "Label16"
        Me.highcache.AutoSize = True
        Me.highcache.Location = New System.Drawing.Point(10, 38)
        Me.highcache.Name = "highcache"
        Me.defaultcache.AutoSize = True
        Me.defaultcache.Location = New System.Drawing.Point(130, 38)
        Me.defaultcache.Name = "defaultcache"
        Me.defaultcache.Checked = True
        Me.nocache.AutoSize = True
        Me.nocache.Location = New System.Drawing.Point(250, 38)
        Me.nocache.Name = "nocache"
        Me.IconBarUpdate.Location = New System.Drawing.Point(785, 35)
        Me.IconBarUpdate.Name = "IconBarUpdate"
        Me.IconBarUpdate.Size = New System.Drawing.Size(74, 30)
        Me.IconBarUpdate.Text = "Updates"
        Me.IconBarAbout.Location = New System.Drawing.Point(862, 35)
        Me.IconBarAbout.Name = "IconBarAbout"
        Me.IconBarAbout.Size = New System.Drawing.Size(74, 30)
        Me.IconBarAbout.Text = "About"
        Me.IconBarSupport.Location = New System.Drawing.Point(939, 35)
        Me.IconBarSupport.Name = "IconBarSupport"
        Me.IconBarSupport.Size = New System.Drawing.Size(74, 30)
        Me.IconBarSupport.Text = "Support"
        Me.Icon_Bar_Community.Location = New System.Drawing.Point(1016, 35)
        Me.Icon_Bar_Community.Name = "Icon_Bar_Community"
        Me.Icon_Bar_Community.Size = New System.Drawing.Size(74, 30)
        Me.Icon_Bar_Community.Text = "Community"
        Me.IconBarDocumentation.Location = New System.Drawing.Point(1093, 35)
        Me.IconBarDocumentation.Name = "IconBarDocumentation"
        Me.IconBarDocumentation.Size = New System.Drawing.Size(74, 30)
        Me.IconBarDocumentation.Text = "Docs"
        Me.PictureBox10.Location = New System.Drawing.Point(780, 30)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(390, 40)
        Me.extras_box.Location = New System.Drawing.Point(780, 75)
        Me.extras_box.Name = "extras_box"
        Me.extras_box.Size = New System.Drawing.Size(390, 320)
        Me.extras_box.Controls.AddRange(New System.Windows.Forms.Control() {Me.toolbarCheck, Me.liveToolbarTitleCheck, Me.homeButtonCheck, Me.gesturezoom, Me.zoomcheck, Me.selectcheck, Me.scrollcheck, Me.formdatacheck, Me.fullscreen, Me.extlinkcheck, Me.confexitcheck, Me.gpsPromptCheck, Me.JsApiCheck, Me.fileAccessCheck, Me.crossOriginCheck, Me.httpsOnlyCheck, Me.disallow_screenshot, Me.hideWebViewCheck, Me.hideMobileUA, Me.desktopModeCheck, Me.pullRefreshCheck, Me.deepLinkingCheck, Me.pullrefreshproicon, Me.deeplinkingproicon})
        Me.toolbarCheck.AutoSize = True
        Me.toolbarCheck.Location = New System.Drawing.Point(10, 20)
        Me.toolbarCheck.Name = "toolbarCheck"
        Me.liveToolbarTitleCheck.AutoSize = True
        Me.liveToolbarTitleCheck.Location = New System.Drawing.Point(10, 46)
        Me.liveToolbarTitleCheck.Name = "liveToolbarTitleCheck"
        Me.liveToolbarTitleCheck.Text = "Page title in toolbar"
        Me.homeButtonCheck.AutoSize = True
        Me.homeButtonCheck.Location = New System.Drawing.Point(10, 72)
        Me.homeButtonCheck.Name = "homeButtonCheck"
        Me.homeButtonCheck.Text = "Home button"
        Me.gesturezoom.AutoSize = True
        Me.gesturezoom.Location = New System.Drawing.Point(10, 98)
        Me.gesturezoom.Name = "gesturezoom"
        Me.zoomcheck.AutoSize = True
        Me.zoomcheck.Location = New System.Drawing.Point(10, 124)
        Me.zoomcheck.Name = "zoomcheck"
        Me.selectcheck.AutoSize = True
        Me.selectcheck.Location = New System.Drawing.Point(10, 150)
        Me.selectcheck.Name = "selectcheck"
        Me.scrollcheck.AutoSize = True
        Me.scrollcheck.Location = New System.Drawing.Point(10, 176)
        Me.scrollcheck.Name = "scrollcheck"
        Me.formdatacheck.AutoSize = True
        Me.formdatacheck.Location = New System.Drawing.Point(10, 202)
        Me.formdatacheck.Name = "formdatacheck"
        Me.fullscreen.AutoSize = True
        Me.fullscreen.Location = New System.Drawing.Point(10, 228)
        Me.fullscreen.Name = "fullscreen"
        Me.extlinkcheck.AutoSize = True
        Me.extlinkcheck.Location = New System.Drawing.Point(10, 254)
        Me.extlinkcheck.Name = "extlinkcheck"
        Me.confexitcheck.AutoSize = True
        Me.confexitcheck.Location = New System.Drawing.Point(10, 280)
        Me.confexitcheck.Name = "confexitcheck"
        Me.gpsPromptCheck.AutoSize = True
        Me.gpsPromptCheck.Location = New System.Drawing.Point(195, 20)
        Me.gpsPromptCheck.Name = "gpsPromptCheck"
        Me.JsApiCheck.AutoSize = True
        Me.JsApiCheck.Location = New System.Drawing.Point(195, 46)
        Me.JsApiCheck.Name = "JsApiCheck"
        Me.JsApiCheck.Text = "JavaScript interface"
        Me.fileAccessCheck.AutoSize = True
        Me.fileAccessCheck.Location = New System.Drawing.Point(195, 72)
        Me.fileAccessCheck.Name = "fileAccessCheck"
        Me.fileAccessCheck.Text = "Allow file access"
        Me.crossOriginCheck.AutoSize = True
        Me.crossOriginCheck.Location = New System.Drawing.Point(195, 98)
        Me.crossOriginCheck.Name = "crossOriginCheck"
        Me.crossOriginCheck.Text = "Allow cross-origin file access"
        Me.httpsOnlyCheck.AutoSize = True
        Me.httpsOnlyCheck.Location = New System.Drawing.Point(195, 124)
        Me.httpsOnlyCheck.Name = "httpsOnlyCheck"
        Me.httpsOnlyCheck.Text = "HTTPS only"
        Me.disallow_screenshot.AutoSize = True
        Me.disallow_screenshot.Location = New System.Drawing.Point(195, 150)
        Me.disallow_screenshot.Name = "disallow_screenshot"
        Me.disallow_screenshot.Text = "Block screenshots"
        Me.hideWebViewCheck.AutoSize = True
        Me.hideWebViewCheck.Location = New System.Drawing.Point(195, 176)
        Me.hideWebViewCheck.Name = "hideWebViewCheck"
        Me.hideWebViewCheck.Text = "Hide WebView user agent"
        Me.hideMobileUA.AutoSize = True
        Me.hideMobileUA.Location = New System.Drawing.Point(195, 202)
        Me.hideMobileUA.Name = "hideMobileUA"
        Me.hideMobileUA.Text = "Hide mobile user agent"
        Me.desktopModeCheck.AutoSize = True
        Me.desktopModeCheck.Location = New System.Drawing.Point(195, 228)
        Me.desktopModeCheck.Name = "desktopModeCheck"
        Me.desktopModeCheck.Text = "Desktop mode"
        Me.pullRefreshCheck.AutoSize = True
        Me.pullRefreshCheck.Location = New System.Drawing.Point(195, 254)
        Me.pullRefreshCheck.Name = "pullRefreshCheck"
        Me.pullRefreshCheck.Text = "Pull to refresh"
        Me.deepLinkingCheck.AutoSize = True
        Me.deepLinkingCheck.Location = New System.Drawing.Point(195, 280)
        Me.deepLinkingCheck.Name = "deepLinkingCheck"
        Me.deepLinkingCheck.Text = "Deep linking"
        Me.pullrefreshproicon.Location = New System.Drawing.Point(360, 254)
        Me.pullrefreshproicon.Name = "pullrefreshproicon"
        Me.pullrefreshproicon.Size = New System.Drawing.Size(20, 20)
        Me.deeplinkingproicon.Location = New System.Drawing.Point(360, 280)
        Me.deeplinkingproicon.Name = "deeplinkingproicon"
        Me.deeplinkingproicon.Size = New System.Drawing.Size(20, 20)
        Me.ProImageBox.Location = New System.Drawing.Point(780, 400)
        Me.ProImageBox.Name = "ProImageBox"
        Me.ProImageBox.Size = New System.Drawing.Size(190, 60)
        Me.ProImageBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProImageBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GooglePlayLogo.Location = New System.Drawing.Point(980, 400)
        Me.GooglePlayLogo.Name = "GooglePlayLogo"
        Me.GooglePlayLogo.Size = New System.Drawing.Size(190, 60)
        Me.GooglePlayLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Location = New System.Drawing.Point(780, 465)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(190, 60)
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Location = New System.Drawing.Point(980, 465)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(190, 60)
        Me.PictureBox1.Location = New System.Drawing.Point(780, 530)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(390, 60)
        Me.PictureBox2.Location = New System.Drawing.Point(780, 600)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 40)
        Me.PictureBox5.Location = New System.Drawing.Point(846, 600)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(60, 40)
        Me.PictureBox6.Location = New System.Drawing.Point(912, 600)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(60, 40)
        Me.PictureBox7.Location = New System.Drawing.Point(978, 600)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(60, 40)
        Me.PictureBox8.Location = New System.Drawing.Point(1044, 600)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(60, 40)
        Me.PictureBox9.Location = New System.Drawing.Point(1110, 600)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(60, 40)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(780, 650)
        Me.Label5.Name = "Label5"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 735)
        Me.Name = "MainForm"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.appinfo, Me.metadata, Me.Label3, Me.ApkOutDir, Me.Button3, Me.GenApkBtn, Me.GenAabBtn, Me.GroupBox4, Me.progressbox, Me.GroupBox6, Me.adbox, Me.pushbox, Me.GroupBox3, Me.GroupBox8, Me.GroupBox7, Me.IconBarUpdate, Me.IconBarAbout, Me.IconBarSupport, Me.Icon_Bar_Community, Me.IconBarDocumentation, Me.PictureBox10, Me.extras_box, Me.ProImageBox, Me.GooglePlayLogo, Me.PictureBox11, Me.PictureBox12, Me.PictureBox1, Me.PictureBox2, Me.PictureBox5, Me.PictureBox6, Me.PictureBox7, Me.PictureBox8, Me.PictureBox9, Me.Label5})
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AppIconBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splashbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wheelbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pushproicon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navproicon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colorproicon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PalleteBoxPrimary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PalleteBoxDark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PalleteBoxLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pullrefreshproicon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deeplinkingproicon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProImageBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GooglePlayLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.appinfo.ResumeLayout(False)
        Me.appinfo.PerformLayout()
        Me.metadata.ResumeLayout(False)
        Me.metadata.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.splashgroup.ResumeLayout(False)
        Me.splashgroup.PerformLayout()
        Me.progressbox.ResumeLayout(False)
        Me.progressbox.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.adbox.ResumeLayout(False)
        Me.adbox.PerformLayout()
        Me.pushbox.ResumeLayout(False)
        Me.pushbox.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.extras_box.ResumeLayout(False)
        Me.extras_box.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UrlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AppTitleBox As System.Windows.Forms.TextBox
    Friend WithEvents ChangeIconBtn As System.Windows.Forms.Button
    Friend WithEvents HTMLfolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ApkOutputFolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents timercopy As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents local As System.Windows.Forms.RadioButton
    Friend WithEvents web As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents https As System.Windows.Forms.RadioButton
    Friend WithEvents http As System.Windows.Forms.RadioButton
    Friend WithEvents AppIconBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents splash_custom As System.Windows.Forms.RadioButton
    Friend WithEvents splash_default As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PkgBlock2 As System.Windows.Forms.TextBox
    Friend WithEvents PkgBlock3 As System.Windows.Forms.TextBox
    Friend WithEvents PkgBlock1 As System.Windows.Forms.TextBox
    Friend WithEvents pname As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dot As System.Windows.Forms.Label
    Friend WithEvents AboutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents VersionNameText As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents permissions_btn As System.Windows.Forms.Button
    Friend WithEvents ProImageBox As System.Windows.Forms.PictureBox
    Friend WithEvents GenApkBtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ErrPageText As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents err_page_custom As System.Windows.Forms.RadioButton
    Friend WithEvents err_page_default As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents toolbarCheck As System.Windows.Forms.CheckBox
    Friend WithEvents zoomcheck As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents splashbox As System.Windows.Forms.PictureBox
    Friend WithEvents splashgroup As System.Windows.Forms.GroupBox
    Friend WithEvents progressbox As System.Windows.Forms.GroupBox
    Friend WithEvents wheelbox As System.Windows.Forms.PictureBox
    Friend WithEvents pbarFromFilesBtn As System.Windows.Forms.Button
    Friend WithEvents pbarPicker As System.Windows.Forms.ComboBox
    Friend WithEvents wheelchoose As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GooglePlayLogo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents VersionCodeText As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ApkOutDir As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button

    Friend WithEvents metadata As System.Windows.Forms.GroupBox
    Friend WithEvents autorotate As System.Windows.Forms.RadioButton
    Friend WithEvents landscape As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents portrait As System.Windows.Forms.RadioButton
    Friend WithEvents appinfo As System.Windows.Forms.GroupBox
    Friend WithEvents adbox As System.Windows.Forms.GroupBox
    Friend WithEvents admob_config_btn As System.Windows.Forms.Button
    Friend WithEvents admob_btn0 As System.Windows.Forms.RadioButton
    Friend WithEvents admob_btn1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents extras_box As System.Windows.Forms.GroupBox
    Friend WithEvents duration As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents highcache As System.Windows.Forms.RadioButton
    Friend WithEvents defaultcache As System.Windows.Forms.RadioButton
    Friend WithEvents nocache As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BuyProToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteToUsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineFAQsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents selectcheck As System.Windows.Forms.CheckBox
    Friend WithEvents scrollcheck As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents open_project_dialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents save_project_dialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents formdatacheck As System.Windows.Forms.CheckBox
    Friend WithEvents fullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents extlinkcheck As System.Windows.Forms.CheckBox
    Friend WithEvents confexitcheck As System.Windows.Forms.CheckBox
    Friend WithEvents sharetext As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents gesturezoom As System.Windows.Forms.CheckBox
    Friend WithEvents CommunityForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pushbox As System.Windows.Forms.GroupBox
    Friend WithEvents pushproicon As System.Windows.Forms.PictureBox
    Friend WithEvents pushconfbtn As System.Windows.Forms.Button
    Friend WithEvents gpsPromptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SigningKeystoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppExitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents FrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents crossOriginCheck As System.Windows.Forms.CheckBox
    Friend WithEvents fileAccessCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CheckJavaVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents disallow_screenshot As System.Windows.Forms.CheckBox
    Friend WithEvents hideWebViewCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BuildAPKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents IconBarUpdate As System.Windows.Forms.Button
    Friend WithEvents IconBarAbout As System.Windows.Forms.Button
    Friend WithEvents IconBarSupport As System.Windows.Forms.Button
    Friend WithEvents Icon_Bar_Community As System.Windows.Forms.Button
    Friend WithEvents IconBarDocumentation As System.Windows.Forms.Button
    Friend WithEvents JsApiCheck As System.Windows.Forms.CheckBox
    Friend WithEvents desktopModeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents httpsOnlyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NavConfigBtn As System.Windows.Forms.Button
    Friend WithEvents confNavBtn0 As System.Windows.Forms.RadioButton
    Friend WithEvents confNavBtn1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ColorConfigBtn As System.Windows.Forms.Button
    Friend WithEvents PalleteBoxLight As System.Windows.Forms.PictureBox
    Friend WithEvents PalleteBoxPrimary As System.Windows.Forms.PictureBox
    Friend WithEvents PalleteBoxDark As System.Windows.Forms.PictureBox
    Friend WithEvents liveToolbarTitleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents pullRefreshCheck As System.Windows.Forms.CheckBox
    Friend WithEvents pbarDefault As System.Windows.Forms.RadioButton
    Friend WithEvents pbarCustom As System.Windows.Forms.RadioButton
    Friend WithEvents pushbtn0 As System.Windows.Forms.RadioButton
    Friend WithEvents pushbtn1 As System.Windows.Forms.RadioButton
    Friend WithEvents pullrefreshproicon As System.Windows.Forms.PictureBox
    Friend WithEvents navproicon As System.Windows.Forms.PictureBox
    Friend WithEvents homeButtonCheck As System.Windows.Forms.CheckBox
    Friend WithEvents colorproicon As System.Windows.Forms.PictureBox
    Friend WithEvents hideMobileUA As System.Windows.Forms.CheckBox
    Friend WithEvents deeplinkingproicon As System.Windows.Forms.PictureBox
    Friend WithEvents deepLinkingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GenAabBtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
