Partial Public NotInheritable Class MainForm

    ''' <summary>Each AppConfig field that one text box or check box of the window holds.</summary>
    Private Function ConfigControls() As Dictionary(Of String, Control)
        ' File access comes before cross-origin access, which needs it.
        Return New Dictionary(Of String, Control) From {
            {"app_title", AppTitleBox}, {"PrimaryPackage", PkgBlock1}, {"SecondaryPackage", PkgBlock2},
            {"TertiaryPackage", PkgBlock3}, {"ver_name", VersionNameText}, {"ver_code", VersionCodeText},
            {"about_text", AboutTextBox}, {"share_text", sharetext}, {"exit_text", AppExitTextBox},
            {"splash_duration", duration}, {"support_zoom", gesturezoom}, {"zoom_buttons", zoomcheck},
            {"side_scroll", scrollcheck}, {"text_selection", selectcheck}, {"save_frmdata", formdatacheck},
            {"full_screen", fullscreen}, {"js_api", JsApiCheck}, {"allow_ext_url", extlinkcheck},
            {"cnf_exit", confexitcheck}, {"enable_gps_prompt", gpsPromptCheck}, {"disallow_sshot", disallow_screenshot},
            {"allow_file_access", fileAccessCheck}, {"allow_cross_origin", crossOriginCheck}, {"show_toolbar", toolbarCheck},
            {"live_title", liveToolbarTitleCheck}, {"home_button", homeButtonCheck}, {"pull_refresh", pullRefreshCheck},
            {"deep_linking", deepLinkingCheck}, {"hide_wvua", hideWebViewCheck}, {"hide_amua", hideMobileUA},
            {"desktop_mode", desktopModeCheck}}
    End Function

    ''' <summary>Copies every field of the window into AppSettings.HelperInstance.</summary>
    Friend Sub CopyFieldsToConfig()
        Dim c = AppSettings.HelperInstance
        For Each pair In ConfigControls()
            If TypeOf pair.Value Is CheckBox Then
                ' CallByName sets each property by the name in ConfigControls. Each name must
                ' match an AppConfig member. A check box supplies its Boolean Checked value; other
                ' controls supply their Text.
                CallByName(c, pair.Key, CallType.Let, CType(pair.Value, CheckBox).Checked)
            Else
                CallByName(c, pair.Key, CallType.Let, pair.Value.Text)
            End If
        Next
        c.web_type = web.Checked
        Dim address = WithoutScheme(UrlTextBox.Text.Trim())
        c.app_url = If(web.Checked AndAlso address <> "", If(https.Checked, "https://", "http://") & address, address)
        ' These strings are what CopyConfigToFields reads back, and the orientation also goes into
        ' the manifest.
        c.app_orientation = If(landscape.Checked, "landscape", If(autorotate.Checked, "sensor", "portrait"))
        c.cache_mode = If(highcache.Checked, "high", If(nocache.Checked, "none", "default"))
        c.default_wheel = pbarDefault.Checked
        ' HTTPS only means no cleartext traffic.
        c.usesCleartextTraffic = Not httpsOnlyCheck.Checked
        c.isdebug = DebugToolStripMenuItem.Checked
    End Sub

    ''' <summary>Copies AppSettings.HelperInstance back into the window's fields.</summary>
    Friend Sub CopyConfigToFields()
        ' Quietly keeps the control handlers from marking the project as changed while it is
        ' filled.
        Quietly(
            Sub()
                Dim c = AppSettings.HelperInstance
                ' The source type is set before the address. Switching type clears UrlTextBox
                ' through SourceTypeChanged, so setting the text afterwards keeps it.
                Choose(c.web_type, web, local)
                ' This test is case-sensitive, which matches the lower-case scheme that
                ' CopyFieldsToConfig writes.
                Choose(c.app_url IsNot Nothing AndAlso c.app_url.StartsWith("https://"), https, http)
                UrlTextBox.Text = WithoutScheme(c.app_url)
                For Each pair In ConfigControls()
                    Dim value = CallByName(c, pair.Key, CallType.Get)
                    If TypeOf pair.Value Is CheckBox Then
                        CType(pair.Value, CheckBox).Checked = value
                    Else
                        pair.Value.Text = value
                    End If
                Next
                ' Pro-only options are cleared when unlicensed, even if the project turned them
                ' on.
                If Not IsLicensed() Then
                    pullRefreshCheck.Checked = False
                    deepLinkingCheck.Checked = False
                End If
                ' A blank about text is replaced with the default.
                AboutTextBox_Leave(Me, EventArgs.Empty)
                ' An unrecognised orientation falls back to portrait, and below, an unrecognised
                ' cache mode falls back to default.
                Dim turn = If(c.app_orientation = "landscape", landscape, If(c.app_orientation = "sensor", autorotate, portrait))
                turn.Checked = True
                turn = If(c.cache_mode = "high", highcache, If(c.cache_mode = "none", nocache, defaultcache))
                turn.Checked = True
                Choose(c.default_wheel, pbarDefault, pbarCustom)
                httpsOnlyCheck.Checked = Not c.usesCleartextTraffic
                Choose(c.enable_banner Or c.enable_inter, admob_btn1, admob_btn0)
                Choose(c.about_in_nav OrElse Not String.IsNullOrEmpty(c.json_nav_string), confNavBtn1, confNavBtn0)
                ShowPalette()
                DebugToolStripMenuItem.Checked = c.isdebug
                ReleaseToolStripMenuItem.Checked = Not c.isdebug
                ' This runs last, so the enabled controls and previews reflect every radio button
                ' set above.
                ShowChoices()
            End Sub)
    End Sub

    ''' <summary>
    ''' Puts a project into the window: the AppConfig fields named in root, the window's own values
    ''' and the chosen files. What root leaves out takes its default, so an empty root is a new project.
    ''' </summary>
    Private Sub ReadProject(root As Xml.Linq.XElement)
        ' These are the defaults for a new project. Properties that root does not name keep them.
        Dim config As New AppConfig With {.ver_name = "1.0", .ver_code = "1", .about_text = UiStrings.about_dialog_text,
            .splash_duration = "3000", .default_wheel = True, .usesCleartextTraffic = True, .isdebug = True}
        For Each p In GetType(AppConfig).GetProperties()
            ' A missing element gives Nothing, and that property is skipped.
            Dim value = root.Element(p.Name)?.Value
            If value Is Nothing Then Continue For
            If p.PropertyType Is GetType(BitArray) Then
                ' Each character becomes one bit, and only 1 counts as set. For example, 101 gives
                ' set, unset, set.
                p.SetValue(config, New BitArray(value.Select(Function(ch) ch = "1"c).ToArray()))
            Else
                ' Text is converted to the property's type using the invariant culture. The true
                ' and false that XElement writes for Booleans convert back to Booleans.
                p.SetValue(config, Convert.ChangeType(value, p.PropertyType, Globalization.CultureInfo.InvariantCulture))
            End If
        Next
        Quietly(
            Sub()
                AppSettings.HelperInstance = config
                IconPath = root.<IconPath>.Value
                SplashPath = root.<SplashPath>.Value
                WheelPath = root.<WheelPath>.Value
                KeystorePath = root.<KeystorePath>.Value
                ErrPageText.Text = root.<ErrorPage>.Value
                ' With no saved output folder, the user's Documents folder is used.
                ApkOutDir.Text = If(root.<OutputFolder>.Value, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments))
                ' "true" is the text that XElement writes for a True value.
                Choose(root.<CustomSplash>.Value = "true", splash_custom, splash_default)
                Choose(root.<CustomErrorPage>.Value = "true", err_page_custom, err_page_default)
                ' A missing wheel style selects the first style, index 0.
                pbarPicker.SelectedIndex = CInt(If(root.<WheelStyle>.Value, "0"))
                ' Push notifications always load as off.
                pushbtn0.Checked = True
                ' This nests inside Quietly. Each Quietly restores the value it found, so the
                ' outer call still ends with the original state.
                CopyConfigToFields()
            End Sub)
    End Sub

    ''' <summary>Writes the window and AppSettings.HelperInstance to a project file that ReadProject reads.</summary>
    Private Sub WriteProject(file As String)
        ' The window is copied in first, so the file holds the current edits.
        CopyFieldsToConfig()
        Dim values As New Dictionary(Of String, Object) From {
            {"IconPath", IconPath}, {"SplashPath", SplashPath}, {"WheelPath", WheelPath}, {"KeystorePath", KeystorePath},
            {"ErrorPage", ErrPageText.Text}, {"OutputFolder", ApkOutDir.Text}, {"CustomSplash", splash_custom.Checked},
            {"CustomErrorPage", err_page_custom.Checked}, {"WheelStyle", pbarPicker.SelectedIndex}}
        For Each p In GetType(AppConfig).GetProperties()
            ' AppConfig properties are added after the window's own values and would overwrite a
            ' window entry that has the same name.
            values(p.Name) = p.GetValue(AppSettings.HelperInstance)
        Next
        Dim root = <project/>
        For Each pair In values
            Dim value = pair.Value
            Dim bits = TryCast(value, BitArray)
            If bits IsNot Nothing Then value = BitsText(bits)
            ' Nothing values are not written. ReadProject then finds no element for them and uses
            ' its defaults.
            If value IsNot Nothing Then root.Add(New Xml.Linq.XElement(pair.Key, value))
        Next
        ' Entitized line breaks keep a multi-line text exactly as typed.
        Using writer = Xml.XmlWriter.Create(file, New Xml.XmlWriterSettings With {.Indent = True, .NewLineHandling = Xml.NewLineHandling.Entitize})
            root.Save(writer)
        End Using
    End Sub

    ''' <summary>Runs work with the change handlers quiet, so that it marks no unsaved change.</summary>
    Private Sub Quietly(work As Action)
        Dim was = AppSettings.IsLoaded
        ' Setting IsLoaded to False silences MarkChanged. The earlier value is restored rather
        ' than True, so a nested call keeps the outer one quiet.
        AppSettings.IsLoaded = False
        Try
            work()
        Finally
            ' Finally restores the flag even if work throws.
            AppSettings.IsLoaded = was
        End Try
    End Sub

    Private Sub MarkChanged()
        If AppSettings.IsLoaded Then AppSettings.IsSaved = False
    End Sub

    Private Shared Sub Choose(first As Boolean, firstButton As RadioButton, otherButton As RadioButton)
        If first Then firstButton.Checked = True Else otherButton.Checked = True
    End Sub

    Private Shared Function WithoutScheme(address As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(If(address, ""), "^https?://", "", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
    End Function

    Private Shared Function HtmlColor(value As String) As Color
        ' Empty text gives Color.Empty. Other text goes to ColorTranslator.FromHtml, which accepts
        ' forms such as #RRGGBB.
        Return If(String.IsNullOrEmpty(value), Color.Empty, ColorTranslator.FromHtml(value))
    End Function

    ''' <summary>Shows the project's three colours in the palette boxes.</summary>
    Private Sub ShowPalette()
        Dim c = AppSettings.HelperInstance
        PalleteBoxPrimary.BackColor = HtmlColor(c.color_primary)
        PalleteBoxDark.BackColor = HtmlColor(c.color_dark)
        PalleteBoxLight.BackColor = HtmlColor(c.color_light)
    End Sub

    ''' <summary>The permission bits as a string of 0 and 1, as the project file and the config asset keep them.</summary>
    Private Shared Function BitsText(bits As BitArray) As String
        ' Bit 0 comes first, so set, unset, set gives 101, which ReadProject parses back in the
        ' same order.
        Return String.Concat(bits.Cast(Of Boolean)().Select(Function(b) If(b, "1", "0")))
    End Function

    ''' <summary>An image read into memory, so that the file stays free; Nothing when there is none.</summary>
    Private Shared Function LoadImage(file As String) As Image
        If String.IsNullOrEmpty(file) OrElse Not IO.File.Exists(file) Then Return Nothing
        ' The MemoryStream is not disposed because the image goes on reading from it while it is
        ' in use.
        Return Image.FromStream(New MemoryStream(IO.File.ReadAllBytes(file)))
    End Function

    ''' <summary>A preview of the built-in wheel style that pbarPicker names.</summary>
    Private Shared Function DrawWheel(style As Integer) As Image
        Dim picture As New Bitmap(64, 64)
        Using g = Graphics.FromImage(picture), pen As New Pen(Color.SteelBlue, 6)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Select Case style
                Case 0
                    ' Style 0 is a 270-degree arc inside a 48-pixel circle centred in the 64-pixel
                    ' image.
                    g.DrawArc(pen, 8, 8, 48, 48, 0, 270)
                Case 1
                    For i = 0 To 7
                        ' Style 1 is eight 8-pixel dots at 45-degree steps, 22 pixels from the
                        ' centre. The 28 offset is the centre of 32 minus half a dot.
                        g.FillEllipse(Brushes.SteelBlue, CSng(28 + 22 * Math.Cos(i * Math.PI / 4)), CSng(28 + 22 * Math.Sin(i * Math.PI / 4)), 8, 8)
                    Next
                Case 2
                    For i = 0 To 3
                        ' Style 2 is four bars, each 8 pixels shorter than the last: the top moves
                        ' down 8 pixels per bar while the bottom stays at 52.
                        g.FillRectangle(Brushes.SteelBlue, 8 + i * 13, 12 + i * 8, 9, 40 - i * 8)
                    Next
                ' Any other index, including -1 for no selection, draws a ring with a dot in the
                ' middle.
                Case Else
                    g.DrawEllipse(pen, 8, 8, 48, 48)
                    g.FillEllipse(Brushes.SteelBlue, 22, 22, 20, 20)
            End Select
        End Using
        Return picture
    End Function

    ''' <summary>Enables the controls that the chosen options use and shows the chosen pictures.</summary>
    Private Sub ShowChoices()
        Button1.Enabled = local.Checked
        ' A local path comes only from the folder browser, so the box is read-only in that mode.
        UrlTextBox.ReadOnly = local.Checked
        GroupBox2.Enabled = web.Checked
        Button5.Enabled = splash_custom.Checked
        ErrPageText.Enabled = err_page_custom.Checked
        Button7.Enabled = err_page_custom.Checked
        pbarPicker.Enabled = pbarDefault.Checked
        pbarFromFilesBtn.Enabled = pbarCustom.Checked
        AppIconBox.Image = LoadImage(IconPath)
        splashbox.Image = If(splash_custom.Checked, LoadImage(SplashPath), Nothing)
        ' The default wheel shows the drawn preview of the picked style. A custom wheel loads the
        ' chosen file.
        wheelbox.Image = If(pbarDefault.Checked, DrawWheel(pbarPicker.SelectedIndex), LoadImage(WheelPath))
    End Sub

    Private Sub ChoiceChanged()
        ShowChoices()
        MarkChanged()
    End Sub

    ''' <summary>Shows the file dialog and returns the chosen file, or current when it is cancelled.</summary>
    Private Function PickFile(dialog As FileDialog, current As String) As String
        If dialog.ShowDialog(Me) <> DialogResult.OK Then Return current
        ' Only an OK marks the project as changed.
        MarkChanged()
        Return dialog.FileName
    End Function

    Private Sub SourceTypeChanged()
        ' Switching the source type clears the address, so a web address is never taken as a
        ' folder or a folder as a web address.
        UrlTextBox.Text = ""
        ChoiceChanged()
    End Sub

    Private Sub local_CheckedChanged(sender As Object, e As EventArgs)
        SourceTypeChanged()
    End Sub

    Private Sub web_CheckedChanged(sender As Object, e As EventArgs)
        SourceTypeChanged()
    End Sub

    Private Sub http_CheckedChanged(sender As Object, e As EventArgs)
        ' A plain http address needs cleartext traffic, which HTTPS only forbids.
        If http.Checked Then httpsOnlyCheck.Checked = False
        MarkChanged()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        If HTMLfolderBrowser.ShowDialog(Me) <> DialogResult.OK Then Return
        ' This is the same test that MissingInput applies before a build.
        If Not IO.File.Exists(Path.Combine(HTMLfolderBrowser.SelectedPath, "index.html")) Then
            MessageBox.Show(Me, "The chosen folder holds no index.html file. Choose the folder that holds the site's index.html.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        UrlTextBox.Text = HTMLfolderBrowser.SelectedPath
        MarkChanged()
    End Sub

    Private Sub ChangeIconBtn_Click(sender As Object, e As EventArgs)
        IconPath = PickFile(OpenFileDialog1, IconPath)
        ShowChoices()
    End Sub

    Private Sub splash_custom_CheckedChanged(sender As Object, e As EventArgs)
        ChoiceChanged()
    End Sub

    Private Sub splash_default_CheckedChanged(sender As Object, e As EventArgs)
        ChoiceChanged()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        SplashPath = PickFile(OpenFileDialog2, SplashPath)
        ShowChoices()
    End Sub

    Private Sub duration_KeyPress(sender As Object, e As KeyPressEventArgs)
        DigitsOnly(e)
    End Sub

    Private Sub err_page_custom_CheckedChanged(sender As Object, e As EventArgs)
        ChoiceChanged()
    End Sub

    Private Sub err_page_default_CheckedChanged(sender As Object, e As EventArgs)
        ChoiceChanged()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
        ErrPageText.Text = PickFile(OpenFileDialog3, ErrPageText.Text)
    End Sub

    Private Sub pbarDefault_Click(sender As Object, e As EventArgs)
        ChoiceChanged()
    End Sub

    Private Sub pbarCustom_Click(sender As Object, e As EventArgs)
        ChoiceChanged()
    End Sub

    Private Sub pbarPicker_SelectedIndexChanged(sender As Object, e As EventArgs)
        ChoiceChanged()
    End Sub

    Private Sub pbarFromFilesBtn_Click(sender As Object, e As EventArgs)
        WheelPath = PickFile(wheelchoose, WheelPath)
        ShowChoices()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        ' The browser opens at the current output folder.
        ApkOutputFolderBrowser.SelectedPath = ApkOutDir.Text
        If ApkOutputFolderBrowser.ShowDialog(Me) <> DialogResult.OK Then Return
        ApkOutDir.Text = ApkOutputFolderBrowser.SelectedPath
        MarkChanged()
    End Sub

    ''' <summary>
    ''' Holds a package part to lower-case letters, digits and underscore, not starting with a digit,
    ''' whether typed, pasted or assigned, and shows the whole package in pname.
    ''' </summary>
    Private Sub PackagePartChanged(box As TextBox)
        ' Text is lower-cased, only a to z, digits and underscore are kept, and leading digits are
        ' trimmed. For example, My-App2 becomes myapp2, and 9lives becomes lives.
        Dim held = New String(box.Text.ToLowerInvariant().Where(Function(ch) ch Like "[a-z0-9_]").ToArray()).TrimStart("0123456789".ToCharArray())
        If box.Text <> held Then
            ' Setting Text raises TextChanged again, and that pass finds no change and updates
            ' pname. That is why this pass returns here. The caret is moved to the end.
            box.Text = held
            box.SelectionStart = held.Length
            Return
        End If
        ' Empty parts are skipped, so com, empty and x show as com.x.
        pname.Text = String.Join(".", {PkgBlock1.Text, PkgBlock2.Text, PkgBlock3.Text}.Where(Function(part) part <> ""))
        MarkChanged()
    End Sub

    Private Shared Sub PackagePartKeyPress(box As TextBox, e As KeyPressEventArgs)
        e.KeyChar = Char.ToLowerInvariant(e.KeyChar)
        ' The key is lower-cased before the box receives it. Control keys such as Backspace pass.
        ' Digits are refused at the first position. Pasted text is not checked here, and
        ' PackagePartChanged handles it.
        e.Handled = Not (Char.IsControl(e.KeyChar) OrElse e.KeyChar Like "[a-z_]" OrElse (e.KeyChar Like "[0-9]" AndAlso box.SelectionStart > 0))
    End Sub

    Private Shared Sub DigitsOnly(e As KeyPressEventArgs)
        e.Handled = Not (Char.IsControl(e.KeyChar) OrElse e.KeyChar Like "[0-9]")
    End Sub

    Private Sub PkgBlock1_TextChanged(sender As Object, e As EventArgs)
        PackagePartChanged(PkgBlock1)
    End Sub

    Private Sub PkgBlock1_KeyPress(sender As Object, e As KeyPressEventArgs)
        PackagePartKeyPress(PkgBlock1, e)
    End Sub

    Private Sub PkgBlock1_Leave(sender As Object, e As EventArgs)
        ' Leaving the box runs the same clean-up again.
        PackagePartChanged(PkgBlock1)
    End Sub

    Private Sub PkgBlock2_TextChanged(sender As Object, e As EventArgs)
        PackagePartChanged(PkgBlock2)
    End Sub

    Private Sub PkgBlock2_KeyPress(sender As Object, e As KeyPressEventArgs)
        PackagePartKeyPress(PkgBlock2, e)
    End Sub

    Private Sub PkgBlock2_Leave(sender As Object, e As EventArgs)
        PackagePartChanged(PkgBlock2)
    End Sub

    Private Sub PkgBlock3_TextChanged(sender As Object, e As EventArgs)
        PackagePartChanged(PkgBlock3)
    End Sub

    Private Sub PkgBlock3_KeyPress(sender As Object, e As KeyPressEventArgs)
        PackagePartKeyPress(PkgBlock3, e)
    End Sub

    Private Sub PkgBlock3_Leave(sender As Object, e As EventArgs)
        PackagePartChanged(PkgBlock3)
    End Sub

    Private Sub AboutTextBox_TextChanged(sender As Object, e As EventArgs)
        MarkChanged()
    End Sub

    Private Sub AboutTextBox_Leave(sender As Object, e As EventArgs)
        If AboutTextBox.Text.Trim() = "" Then AboutTextBox.Text = UiStrings.about_dialog_text
    End Sub

    Private Sub VersionNameText_TextChanged(sender As Object, e As EventArgs)
        MarkChanged()
    End Sub

    Private Sub VersionCodeText_TextChanged(sender As Object, e As EventArgs)
        ' Non-digits, such as pasted ones, are removed. The assignment raises TextChanged again,
        ' and that second pass finds nothing to change.
        Dim digits = New String(VersionCodeText.Text.Where(Function(ch) ch Like "[0-9]").ToArray())
        If VersionCodeText.Text <> digits Then VersionCodeText.Text = digits
        MarkChanged()
    End Sub

    Private Sub VersionCodeText_KeyPress(sender As Object, e As KeyPressEventArgs)
        DigitsOnly(e)
    End Sub

    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs)
        LoadDefaults()
        ' The defaults count as saved, so a new project starts with no unsaved change.
        AppSettings.IsSaved = True
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If save_project_dialog.ShowDialog(Me) <> DialogResult.OK Then Return
        WriteProject(save_project_dialog.FileName)
        AppSettings.IsSaved = True
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If open_project_dialog.ShowDialog(Me) <> DialogResult.OK Then Return
        Try
            ReadProject(Xml.Linq.XElement.Load(open_project_dialog.FileName))
        Catch ex As Exception
            ' A file that cannot be read leaves the current project in place and IsSaved
            ' unchanged.
            MessageBox.Show(Me, "The project file could not be read: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        AppSettings.IsSaved = True
    End Sub

    Private Sub crossOriginCheck_CheckedChanged(sender As Object, e As EventArgs)
        ' Cross-origin access from files needs file access.
        If crossOriginCheck.Checked Then fileAccessCheck.Checked = True
        MarkChanged()
    End Sub

    Private Sub fileAccessCheck_CheckedChanged(sender As Object, e As EventArgs)
        ' This is the reverse of the rule above: clearing file access clears cross-origin access.
        ' Each change fires the other handler, but the conditions stop after one round.
        If Not fileAccessCheck.Checked Then crossOriginCheck.Checked = False
        MarkChanged()
    End Sub

    Private Sub httpsOnlyCheck_CheckedChanged(sender As Object, e As EventArgs)
        ' HTTPS only forces the https button. http_CheckedChanged does the reverse.
        If httpsOnlyCheck.Checked Then https.Checked = True
        MarkChanged()
    End Sub

End Class
