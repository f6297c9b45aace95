''' <summary>
''' Drives the project workflow of the main window: New, Save and Open, package and digit input
''' rules, local site folders, file pickers and linked WebView options. Fields snapshots every
''' control's name, enabled state and value, and ConfigValues snapshots every AppConfig property, so
''' whole-window round trips can be compared in one assertion. Dialog answers are queued with Pick
''' or WhenDialogOpens before the handler that shows the dialog is raised. WithForm resets the
''' shared saved flag and licence token after each test.
''' </summary>
Public Class ProjectTests
    ''' <summary>
    ''' One shared temporary folder is used by every test; CreateDirectory also succeeds when the
    ''' folder is already there.
    ''' </summary>
    Private Shared ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "projecttests")).FullName

    Private Shared Sub WithForm(test As Action(Of MainForm))
        Dim form = OpenMainForm()
        Try
            test(form)
        Finally
            ' AppSettings is shared across tests, so the saved flag and token are put back even
            ' when an assertion fails.
            AppSettings.IsSaved = True
            AppSettings.SecureToken = Nothing
            form.Dispose()
        End Try
    End Sub

    ''' <summary>Every control's name, enabled state and value.</summary>
    Private Shared Function Fields(form As MainForm) As String()
        ' Each entry is the name, Enabled and a value: the selected index for combo boxes, the
        ' back colour plus whether an image is set for picture boxes, Checked for check boxes and
        ' radio buttons, otherwise Text. For example, an enabled, ticked check box named web gives
        ' "webTrueTrue". CallByName reads Checked by name because the two button types share no
        ' typed Checked member.
        Return AllControls(form).Select(Function(c) c.Name & c.Enabled & If(TypeOf c Is ComboBox, CStr(CType(c, ComboBox).SelectedIndex),
            If(TypeOf c Is PictureBox, CType(c, PictureBox).BackColor.ToString() & (CType(c, PictureBox).Image IsNot Nothing),
            If(TypeOf c Is CheckBox OrElse TypeOf c Is RadioButton, CStr(CallByName(c, "Checked", CallType.Get)), c.Text)))).ToArray()
    End Function

    Private Shared Function ConfigValues() As String()
        ' Reads every public AppConfig property from the live instance; a BitArray becomes its
        ' booleans joined, so {True, False, True} gives "TrueFalseTrue".
        Return GetType(AppConfig).GetProperties().Select(Function(p) p.GetValue(AppSettings.HelperInstance)).
            Select(Function(v) If(TypeOf v Is BitArray, String.Concat(CType(v, BitArray).Cast(Of Boolean)()), CStr(v))).ToArray()
    End Function

    Private Shared Sub Pick(dialog As FileDialog, file As String)
        ' The file name is set on the dialog itself, and the queued click picks Save or Open to
        ' match the dialog type.
        dialog.FileName = file
        WhenDialogOpens(Sub(d) ClickButton(d, If(TypeOf dialog Is SaveFileDialog, "Save", "Open")))
    End Sub

    Private Shared Function Png(name As String) As String
        Dim file = Path.Combine(Folder, name)
        ' A 4 by 4 blank bitmap is enough for a valid PNG; an earlier file with the same name is
        ' overwritten.
        Using picture As New Drawing.Bitmap(4, 4)
            picture.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    Private Shared Function Typed(form As MainForm, handler As String, key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Raise(form, handler, e)
        ' The handler sets Handled on the shared event object to reject a key, so True means the
        ' key would be typed.
        Return Not e.Handled
    End Function

    <Fact>
    Public Sub New_PutsEveryFieldBackAndStartsANewConfig()
        WithForm(
            Sub(form)
                ' The first snapshot is taken before any change, so New must return every control
                ' to its starting value and enabled state.
                Dim start = Fields(form)
                form.web.Checked = True
                form.UrlTextBox.Text = "example.com"
                form.PkgBlock1.Text = "com"
                form.crossOriginCheck.Checked = True
                form.splash_custom.Checked = True
                Pick(form.OpenFileDialog1, Png("new.png"))
                Raise(form, "ChangeIconBtn_Click")
                ' The current config object is kept, to show that New swaps in a fresh instance
                ' rather than clearing the old one.
                Dim old = AppSettings.HelperInstance
                Raise(form, "NewToolStripMenuItem_Click")
                Assert.Equal(start, Fields(form))
                Assert.NotSame(old, AppSettings.HelperInstance)
                Assert.Null(form.IconPath)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenOpen_RestoresEveryFieldDialogValueAndPath()
        WithForm(
            Sub(form)
                ' A token is set so that Pro options survive the first Open; the second Open below
                ' drops it.
                AppSettings.SecureToken = "licensed"
                Dim config = AppSettings.HelperInstance
                config.permissions = New BitArray({True, False, True})
                config.enable_banner = True
                config.banner_ad_unit = "unit"
                config.ad_interval = 30
                config.color_primary = "#112233"
                config.json_nav_string = "[]"
                config.keystore_pass = "secret"
                ' The config values are pushed into the controls before the direct control edits
                ' below.
                form.CopyConfigToFields()
                Dim paths = {Png("icon.png"), Png("splash.png"), Png("wheel.png"), "release.jks"}
                form.IconPath = paths(0)
                form.SplashPath = paths(1)
                form.WheelPath = paths(2)
                form.KeystorePath = paths(3)
                ' In every container except pushbox, the last radio button is checked, so each
                ' group is saved with a chosen option.
                For Each group In AllControls(form).OfType(Of RadioButton)().Where(Function(r) r.Parent IsNot form.pushbox).GroupBy(Function(r) r.Parent)
                    group.Last().Checked = True
                Next
                ' Raised after the radio changes so that controls depending on the custom progress
                ' bar option update.
                Raise(form, "pbarCustom_Click")
                For Each box In AllControls(form).OfType(Of TextBox)()
                    box.Text = "a" & box.Name.Length
                Next
                ' A two-line value checks that line breaks survive the save and reload.
                form.AboutTextBox.Text = "First line" & vbCrLf & "second line"
                For Each box In form.extras_box.Controls.OfType(Of CheckBox)()
                    box.Checked = True
                Next
                form.pbarPicker.SelectedIndex = 2
                form.ReleaseToolStripMenuItem.Checked = True
                form.DebugToolStripMenuItem.Checked = False
                ' A fresh GUID name keeps each run's project file separate.
                Dim file = Path.Combine(Folder, Guid.NewGuid().ToString() & ".apkproj")
                Pick(form.save_project_dialog, file)
                Raise(form, "SaveToolStripMenuItem_Click")
                Assert.Equal("https://a10", AppSettings.HelperInstance.app_url)
                Assert.False(AppSettings.HelperInstance.usesCleartextTraffic)
                Dim saved = Fields(form)
                Dim savedConfig = ConfigValues()
                Raise(form, "NewToolStripMenuItem_Click")
                ' Cleared after New so that the assertion on IsSaved below shows that Open itself
                ' marks the project saved.
                AppSettings.IsSaved = False
                Pick(form.open_project_dialog, file)
                Raise(form, "OpenToolStripMenuItem_Click")
                Assert.Equal(saved, Fields(form))
                Assert.Equal(savedConfig, ConfigValues())
                Assert.Equal(paths, {form.IconPath, form.SplashPath, form.WheelPath, form.KeystorePath})
                ' After reopening, these two buttons are expected checked, and the project counts
                ' as saved.
                Assert.True(form.admob_btn1.Checked AndAlso form.confNavBtn1.Checked AndAlso AppSettings.IsSaved)
                AppSettings.SecureToken = Nothing
                ' The same file is reopened without a token, and the Pro-only options must then
                ' come back unticked.
                Pick(form.open_project_dialog, file)
                Raise(form, "OpenToolStripMenuItem_Click")
                Assert.False(form.pullRefreshCheck.Checked OrElse form.deepLinkingCheck.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub PackagePartsAndDigitFields_HoldTheirRules()
        WithForm(
            Sub(form)
                ' In an empty first part, a digit or a dash is refused as the first character.
                Assert.False(Typed(form, "PkgBlock1_KeyPress", "5"c) OrElse Typed(form, "PkgBlock1_KeyPress", "-"c))
                form.PkgBlock1.Text = "com"
                form.PkgBlock1.SelectionStart = 3
                ' After "com" with the caret at the end, a digit is accepted.
                Assert.True(Typed(form, "PkgBlock1_KeyPress", "5"c))
                form.PkgBlock2.Text = "9My-Site_2"
                form.PkgBlock3.Text = "app"
                ' "9My-Site_2" becomes "mysite_2": the leading digit and the dash are dropped,
                ' letters are lower-cased and the underscore is kept; pname joins the three parts
                ' with dots.
                Assert.Equal("mysite_2", form.PkgBlock2.Text)
                Assert.Equal("com.mysite_2.app", form.pname.Text)
                Assert.False(AppSettings.IsSaved)
                form.VersionCodeText.Text = "1a2"
                ' Letters pasted into the version code are stripped, so "1a2" becomes "12".
                Assert.Equal("12", form.VersionCodeText.Text)
                Assert.False(Typed(form, "VersionCodeText_KeyPress", "x"c) OrElse Typed(form, "duration_KeyPress", "x"c))
                Assert.True(Typed(form, "VersionCodeText_KeyPress", "7"c) AndAlso Typed(form, "duration_KeyPress", "7"c))
                form.AboutTextBox.Text = " "
                Raise(form, "AboutTextBox_Leave")
                ' A blank About text is replaced by the default sentence when the box loses focus.
                Assert.Equal("This app was made from a website.", form.AboutTextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LocalFolder_IsTakenOnlyWithIndexHtml()
        WithForm(
            Sub(form)
                Dim site = Directory.CreateDirectory(Path.Combine(Folder, Guid.NewGuid().ToString())).FullName
                Dim message As String = Nothing
                form.HTMLfolderBrowser.SelectedPath = site
                WhenDialogOpens(
                    Sub(d)
                        ' The inner callback is queued from inside the folder dialog's callback,
                        ' so it answers the message box that follows the folder choice; its
                        ' caption must match the window title.
                        WhenDialogOpens(Sub(m)
                                            message = m.Text
                                            ClickButton(m, "OK")
                                        End Sub)
                        ClickButton(d, "OK")
                    End Sub)
                Raise(form, "Button1_Click")
                Assert.Equal(form.Text, message)
                ' Without index.html the folder is rejected and the address stays empty.
                Assert.Equal("", form.UrlTextBox.Text)
                File.WriteAllText(Path.Combine(site, "index.html"), "<html></html>")
                ' Once index.html exists, only the folder dialog is answered, and its path becomes
                ' the address.
                WhenDialogOpens(Sub(d) ClickButton(d, "OK"))
                Raise(form, "Button1_Click")
                Assert.Equal(site, form.UrlTextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FileChoices_ShowInTheWindow()
        WithForm(
            Sub(form)
                Dim ringWheel = form.wheelbox.Image
                form.pbarPicker.SelectedIndex = 1
                ' Choosing the second progress style swaps the wheel preview image.
                Assert.NotSame(ringWheel, form.wheelbox.Image)
                Dim picture = Png("s.png")
                form.splash_custom.Checked = True
                Pick(form.OpenFileDialog2, picture)
                Raise(form, "Button5_Click")
                Assert.NotNull(form.splashbox.Image)
                form.err_page_custom.Checked = True
                Pick(form.OpenFileDialog3, picture)
                Raise(form, "Button7_Click")
                form.pbarCustom.Checked = True
                Raise(form, "pbarCustom_Click")
                ' Choosing the custom progress bar disables the built-in style picker.
                Assert.False(form.pbarPicker.Enabled)
                Pick(form.wheelchoose, picture)
                Raise(form, "pbarFromFilesBtn_Click")
                ' The one picture ends up as the splash path, the error page text and the wheel
                ' path.
                Assert.Equal({picture, picture, picture}, {form.SplashPath, form.ErrPageText.Text, form.WheelPath})
                form.CopyFieldsToConfig()
                ' After a custom wheel file is chosen, the config no longer marks the wheel as
                ' default.
                Assert.False(AppSettings.HelperInstance.default_wheel)
                WhenDialogOpens(Sub(d)
                                    ' The output path is set while the dialog is open, just before
                                    ' OK, so the handler reads it from the browser.
                                    form.ApkOutputFolderBrowser.SelectedPath = Folder
                                    ClickButton(d, "OK")
                                End Sub)
                Raise(form, "Button3_Click")
                Assert.Equal(Folder, form.ApkOutDir.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WebViewOptionPairs_StayConsistent()
        WithForm(
            Sub(form)
                ' Cross-origin access needs file access, so ticking it ticks file access, and
                ' unticking file access clears it.
                form.crossOriginCheck.Checked = True
                Assert.True(form.fileAccessCheck.Checked)
                form.fileAccessCheck.Checked = False
                Assert.False(form.crossOriginCheck.Checked)
                ' HTTPS-only selects the https option, and choosing http clears HTTPS-only.
                form.httpsOnlyCheck.Checked = True
                Assert.True(form.https.Checked)
                form.http.Checked = True
                Assert.False(form.httpsOnlyCheck.Checked)
            End Sub)
    End Sub
End Class
