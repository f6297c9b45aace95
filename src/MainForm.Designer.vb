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
