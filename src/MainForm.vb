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
        ' Where a control also gets a MarkChanged handler in the loop at the end of this
        ' constructor, its own handler below runs first, because handlers for one event run in the
        ' order they were attached.
        AddHandler Button1.Click, AddressOf Button1_Click
        AddHandler ChangeIconBtn.Click, AddressOf ChangeIconBtn_Click
        ' A radio button raises CheckedChanged when it loses its check as well as when it gains
        ' it. So one switch between local, web and http runs two of these handlers, one for the
        ' button turned off and one for the button turned on.
        AddHandler local.CheckedChanged, AddressOf local_CheckedChanged
        AddHandler web.CheckedChanged, AddressOf web_CheckedChanged
        AddHandler http.CheckedChanged, AddressOf http_CheckedChanged
        ' The same two-sided CheckedChanged applies to this splash pair: choosing custom also runs
        ' the default handler, for the button being cleared.
        AddHandler splash_custom.CheckedChanged, AddressOf splash_custom_CheckedChanged
        AddHandler splash_default.CheckedChanged, AddressOf splash_default_CheckedChanged
        AddHandler Button5.Click, AddressOf Button5_Click
        ' KeyPress only sees typed characters. Text that arrives by paste or by assignment in code
        ' reaches only TextChanged and Leave, so those two handlers see every value the box can
        ' end up with.
        AddHandler PkgBlock2.TextChanged, AddressOf PkgBlock2_TextChanged
        ' KeyPress can refuse a typed character by setting e.Handled, before it reaches the text.
        ' Leave runs once focus moves elsewhere, so it sees the finished entry rather than each
        ' keystroke.
        AddHandler PkgBlock2.KeyPress, AddressOf PkgBlock2_KeyPress
        AddHandler PkgBlock2.Leave, AddressOf PkgBlock2_Leave
        AddHandler PkgBlock3.TextChanged, AddressOf PkgBlock3_TextChanged
        AddHandler PkgBlock3.KeyPress, AddressOf PkgBlock3_KeyPress
        AddHandler PkgBlock3.Leave, AddressOf PkgBlock3_Leave
        ' Handlers on different controls do not affect each other, so the order of the PkgBlock
        ' groups here does not matter.
        AddHandler PkgBlock1.TextChanged, AddressOf PkgBlock1_TextChanged
        AddHandler PkgBlock1.KeyPress, AddressOf PkgBlock1_KeyPress
        AddHandler PkgBlock1.Leave, AddressOf PkgBlock1_Leave
        AddHandler AboutTextBox.TextChanged, AddressOf AboutTextBox_TextChanged
        AddHandler AboutTextBox.Leave, AddressOf AboutTextBox_Leave
        AddHandler VersionNameText.TextChanged, AddressOf VersionNameText_TextChanged
        AddHandler permissions_btn.Click, AddressOf permissions_btn_Click
        ' MouseEnter and MouseLeave come as a pair for each pass of the pointer over the image, so
        ' whatever the first changes, the second can undo.
        AddHandler ProImageBox.Click, AddressOf ProImageBox_Click
        AddHandler ProImageBox.MouseEnter, AddressOf ProImageBox_MouseEnter
        AddHandler ProImageBox.MouseLeave, AddressOf ProImageBox_MouseLeave
        AddHandler GenApkBtn.Click, AddressOf GenApkBtn_Click
        AddHandler Button7.Click, AddressOf Button7_Click
        ' As with the splash pair, choosing either error-page option also raises CheckedChanged on
        ' the option being cleared.
        AddHandler err_page_custom.CheckedChanged, AddressOf err_page_custom_CheckedChanged
        AddHandler err_page_default.CheckedChanged, AddressOf err_page_default_CheckedChanged
        AddHandler pbarFromFilesBtn.Click, AddressOf pbarFromFilesBtn_Click
        ' SelectedIndexChanged is raised for a change made in code as well as by the user,
        ' including when a project is loaded.
        AddHandler pbarPicker.SelectedIndexChanged, AddressOf pbarPicker_SelectedIndexChanged
        AddHandler GooglePlayLogo.Click, AddressOf GooglePlayLogo_Click
        AddHandler PictureBox11.Click, AddressOf PictureBox11_Click
        ' The same split applies here: KeyPress covers typing, and TextChanged covers every change
        ' to the text.
        AddHandler VersionCodeText.TextChanged, AddressOf VersionCodeText_TextChanged
        ' VersionCodeText uses the same split as the package blocks, but without a Leave handler.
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
        ' duration gets only KeyPress here, so a paste or a value set in code does not pass
        ' through this handler.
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
        ' All five language items are attached separately, each to its own handler.
        AddHandler EnglishToolStripMenuItem.Click, AddressOf EnglishToolStripMenuItem_Click
        AddHandler SpanishToolStripMenuItem.Click, AddressOf SpanishToolStripMenuItem_Click
        AddHandler ArabicToolStripMenuItem.Click, AddressOf ArabicToolStripMenuItem_Click
        AddHandler ItalianToolStripMenuItem.Click, AddressOf ItalianToolStripMenuItem_Click
        AddHandler FrenchToolStripMenuItem.Click, AddressOf FrenchToolStripMenuItem_Click
        ' These checkboxes use CheckedChanged, so they also run when Checked is set in code,
        ' unlike pullRefreshCheck and deepLinkingCheck below, which use Click.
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
        ' The progress-wheel and push pairs use Click, so restoring their state in code runs none
        ' of these handlers, unlike the CheckedChanged pairs above.
        AddHandler pbarDefault.Click, AddressOf pbarDefault_Click
        AddHandler pbarCustom.Click, AddressOf pbarCustom_Click
        AddHandler pushbtn0.Click, AddressOf pushbtn0_Click
        AddHandler pushbtn1.Click, AddressOf pushbtn1_Click
        AddHandler colorproicon.Click, AddressOf colorproicon_Click
        AddHandler deepLinkingCheck.Click, AddressOf deepLinkingCheck_Click
        ' GenAabBtn and GenApkBtn have separate handlers.
        AddHandler GenAabBtn.Click, AddressOf GenAabBtn_Click
        ' Every field that the project keeps marks an unsaved change when it changes.
        For Each field In ConfigControls().Values.Concat({UrlTextBox, ErrPageText, ApkOutDir})
            ' A checkbox's Text does not change when it is toggled, so checkboxes are tracked
            ' through CheckedChanged. Every other control is tracked through TextChanged, which
            ' every Control has.
            If TypeOf field Is CheckBox Then
                ' The lambda drops the event's sender and args, which VB allows for a handler that
                ' needs neither. No reference to it is kept, so it cannot later be removed with
                ' RemoveHandler.
                AddHandler CType(field, CheckBox).CheckedChanged, Sub() MarkChanged()
            Else
                AddHandler field.TextChanged, Sub() MarkChanged()
            End If
        Next
        ' The orientation and cache radio buttons are tracked apart from the map. A single switch
        ' calls MarkChanged twice, once for the button cleared and once for the button checked.
        For Each choice In {portrait, landscape, autorotate, highcache, defaultcache, nocache}
            AddHandler choice.CheckedChanged, Sub() MarkChanged()
        Next
    End Sub

    ''' <summary>Files chosen for the project, kept with it and used by the build.</summary>
    Friend IconPath, SplashPath, WheelPath, KeystorePath As String

    ''' <summary>The Android permissions an app may ask for; bit i of AppConfig.permissions ticks entry i.</summary>
    Friend Shared ReadOnly PermissionNames As String() = {
        "android.permission.ACCESS_NETWORK_STATE", "android.permission.ACCESS_WIFI_STATE",
        "android.permission.ACCESS_FINE_LOCATION", "android.permission.ACCESS_COARSE_LOCATION",
        "android.permission.CAMERA", "android.permission.RECORD_AUDIO",
        "android.permission.READ_EXTERNAL_STORAGE", "android.permission.WRITE_EXTERNAL_STORAGE",
        "android.permission.VIBRATE", "android.permission.WAKE_LOCK",
        "android.permission.READ_CONTACTS", "android.permission.CALL_PHONE",
        "android.permission.POST_NOTIFICATIONS"}

    ''' <summary>
    ''' Runs once, when the form is first shown, after every handler in the constructor is attached.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs)
        ' IsLoaded stays False for the whole of labelling and loading the defaults. Any code that
        ' checks it during these calls sees False.
        AppSettings.IsLoaded = False
        LabelControls()
        ' Any field this changes raises its MarkChanged handler, so the unsaved flag may be set by
        ' the time this returns.
        LoadDefaults()
        ' Setting IsSaved after the defaults are in place makes the fresh window count as saved,
        ' whatever the loading itself marked.
        AppSettings.IsSaved = True
        AppSettings.IsLoaded = True
    End Sub

    ''' <summary>Labels every control and menu item in the current UiStrings culture.</summary>
    Friend Sub LabelControls()
        ' The title set here is also the caption of the unsaved-changes prompt when the form
        ' closes.
        Me.Text = UiStrings.web2apk_title
        Label5.Text = UiStrings.web2apk_tagline
        FileToolStripMenuItem.Text = UiStrings.menu_file
        NewToolStripMenuItem.Text = UiStrings.menu_new
        OpenToolStripMenuItem.Text = UiStrings.menu_open
        SaveToolStripMenuItem.Text = UiStrings.menu_save
        ExitToolStripMenuItem.Text = UiStrings.menu_exit
        BuildModeToolStripMenuItem.Text = UiStrings.build_mode
        DebugToolStripMenuItem.Text = UiStrings.debug
        ReleaseToolStripMenuItem.Text = UiStrings.release
        SigningKeystoreToolStripMenuItem.Text = UiStrings.keystore_and_signing
        ActivationToolStripMenuItem.Text = UiStrings.activation
        BuyProToolStripMenuItem.Text = UiStrings.buy_premium
        ActivateNowToolStripMenuItem.Text = UiStrings.activate_now
        HelpToolStripMenuItem.Text = UiStrings.help_and_support
        AboutToolStripMenuItem1.Text = UiStrings.about_us
        OnlineHelpToolStripMenuItem1.Text = UiStrings.support_center
        WriteToUsToolStripMenuItem.Text = UiStrings.write_to_us
        CommunityForumsToolStripMenuItem.Text = UiStrings.community_forums
        CheckForUpdatesToolStripMenuItem1.Text = UiStrings.check_for_updates
        ' Both check-for-updates menu items share one string, so they always read the same.
        CheckForUpdatesToolStripMenuItem.Text = UiStrings.check_for_updates
        GroupBox1.Text = UiStrings.website_type_to_convert
        local.Text = UiStrings.local_html_website
        web.Text = UiStrings.web_url
        Label1.Text = UiStrings.location
        GroupBox2.Text = UiStrings.url_w
        Button1.Text = UiStrings.browse
        appinfo.Text = UiStrings.application_title
        ' appinfo and Label2 share one string, as the three Browse buttons below do.
        Label2.Text = UiStrings.application_title
        ChangeIconBtn.Text = UiStrings.change_icon
        Label11.Text = UiStrings.package_name
        Label12.Text = UiStrings.version_name
        Label13.Text = UiStrings.version_code
        permissions_btn.Text = UiStrings.customize_app_permissions
        metadata.Text = UiStrings.project_metadata
        Label6.Text = UiStrings.app_orientation
        portrait.Text = UiStrings.portrait
        landscape.Text = UiStrings.landscape
        autorotate.Text = UiStrings.auto_rotate
        Label18.Text = UiStrings.about_us
        Label14.Text = UiStrings.app_share_text
        Label4.Text = UiStrings.app_exit_text
        Label3.Text = UiStrings.output_directory
        Button3.Text = UiStrings.browse
        GroupBox4.Text = UiStrings.splash_screen
        splash_default.Text = UiStrings.default_
        splash_custom.Text = UiStrings.custom
        Button5.Text = UiStrings.browse
        Label8.Text = UiStrings.duration
        splashgroup.Text = UiStrings.splash_preview_title
        progressbox.Text = UiStrings.progress_wheel
        pbarDefault.Text = UiStrings.default_
        pbarCustom.Text = UiStrings.custom
        pbarFromFilesBtn.Text = UiStrings.from_file
        GroupBox6.Text = UiStrings.custom_error_page
        err_page_default.Text = UiStrings.default_
        err_page_custom.Text = UiStrings.custom
        Button7.Text = UiStrings.browse
        adbox.Text = UiStrings.admob_monetization
        admob_btn0.Text = UiStrings.disable
        admob_btn1.Text = UiStrings.enable
        admob_config_btn.Text = UiStrings.configure
        pushbox.Text = UiStrings.push_notifications_title
        pushbtn0.Text = UiStrings.disable
        pushbtn1.Text = UiStrings.enable
        pushconfbtn.Text = UiStrings.configure
        confNavBtn0.Text = UiStrings.disable
        confNavBtn1.Text = UiStrings.enable
        NavConfigBtn.Text = UiStrings.configure
        ColorConfigBtn.Text = UiStrings.configure
        Label16.Text = UiStrings.cache_mode
        highcache.Text = UiStrings.highly_cached
        defaultcache.Text = UiStrings.default_cache
        nocache.Text = UiStrings.no_cache
        extras_box.Text = UiStrings.extras_title
        toolbarCheck.Text = UiStrings.app_title_bar
        gesturezoom.Text = UiStrings.support_zoom
        zoomcheck.Text = UiStrings.zoom_buttons
        selectcheck.Text = UiStrings.text_selection
        scrollcheck.Text = UiStrings.side_scrollbars
        formdatacheck.Text = UiStrings.save_form_data
        fullscreen.Text = UiStrings.full_screen
        extlinkcheck.Text = UiStrings.allow_extrernal_urls
        confexitcheck.Text = UiStrings.confirm_on_exit
        gpsPromptCheck.Text = UiStrings.enable_gps_support
        ' The folder dialogs are not controls, so their prompt is set through Description rather
        ' than Text.
        HTMLfolderBrowser.Description = UiStrings.choose_folder
        ApkOutputFolderBrowser.Description = UiStrings.choose_folder
    End Sub

    ''' <summary>Puts every field of the window to its default value.</summary>
    Friend Sub LoadDefaults()
        ' The XML literal builds a project element with no entries. The defaults are whatever
        ' ReadProject applies for each missing entry, so a new project and an opened one go
        ' through the same code.
        ReadProject(<project/>)
    End Sub

    Private Sub MainForm_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' An already saved project closes with no prompt.
        If AppSettings.IsSaved Then Return
        ' Passing Me as owner keeps the prompt modal over this window. FormClosing is also raised
        ' when Windows shuts down, so the prompt can appear then too.
        Select Case MessageBox.Show(Me, "The project has unsaved changes. Save it before closing?", Me.Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case DialogResult.Yes
                ' The save handler is called directly, as though the Save menu item had been
                ' clicked.
                SaveToolStripMenuItem_Click(Me, EventArgs.Empty)
                ' IsSaved is read again after the save returns. If it is still False, the close is
                ' cancelled and the project stays open.
                e.Cancel = Not AppSettings.IsSaved
            ' Choosing No falls through both cases, so e.Cancel stays False and the form closes
            ' without saving.
            Case DialogResult.Cancel
                e.Cancel = True
        End Select
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Close raises FormClosing, so Exit goes through the same unsaved-changes prompt as the
        ' window's close button.
        Me.Close()
    End Sub

End Class
