Public Class ProjectTests
    Private Shared ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "projecttests")).FullName

    ''' <summary>Every control's name, enabled state and value (text, check, picked index, picture).</summary>
    Private Shared Function Fields(form As MainForm) As String()
        Return AllControls(form).Select(Function(c) c.Name & c.Enabled & If(TypeOf c Is ComboBox, CStr(CType(c, ComboBox).SelectedIndex),
            If(TypeOf c Is PictureBox, CType(c, PictureBox).BackColor.ToString() & (CType(c, PictureBox).Image IsNot Nothing),
            If(TypeOf c Is CheckBox OrElse TypeOf c Is RadioButton, CStr(CallByName(c, "Checked", CallType.Get)), c.Text)))).ToArray()
    End Function

    Private Shared Function ConfigText() As String
        Return String.Join("|", GetType(AppConfig).GetProperties().Select(Function(p) p.Name & "=" &
            If(TypeOf p.GetValue(AppSettings.HelperInstance) Is BitArray, String.Concat(CType(p.GetValue(AppSettings.HelperInstance), BitArray).Cast(Of Boolean)().Select(Function(b) If(b, 1, 0))), CStr(p.GetValue(AppSettings.HelperInstance)))))
    End Function

    ''' <summary>Answers the next file dialog with a file, through the dialog's own button.</summary>
    Private Shared Sub Pick(dialog As FileDialog, file As String, button As String)
        dialog.FileName = file
        WhenDialogOpens(Sub(d) ClickButton(d, button))
    End Sub

    Private Shared Function Png(name As String) As String
        Dim file = Path.Combine(Folder, name)
        Using picture As New Drawing.Bitmap(4, 4)
            picture.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    <Fact>
    Public Sub New_PutsEveryFieldBackAndStartsANewConfig()
        Dim form = OpenMainForm()
        Try
            Dim start = Fields(form)
            form.web.Checked = True
            form.UrlTextBox.Text = "example.com"
            form.PkgBlock1.Text = "com"
            form.crossOriginCheck.Checked = True
            form.splash_custom.Checked = True
            Pick(form.OpenFileDialog1, Png("new.png"), "Open")
            Raise(form, "ChangeIconBtn_Click")
            Dim old = AppSettings.HelperInstance
            Raise(form, "NewToolStripMenuItem_Click")
            Assert.Equal(start, Fields(form))
            Assert.NotSame(old, AppSettings.HelperInstance)
            Assert.Null(form.IconPath)
            Assert.True(AppSettings.IsSaved)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SaveThenOpen_RestoresEveryFieldDialogValueAndPath()
        Dim form = OpenMainForm()
        Try
            form.IconPath = Png("icon.png")
            form.SplashPath = Png("splash.png")
            form.WheelPath = Png("wheel.png")
            form.KeystorePath = Path.Combine(Folder, "release.jks")
            Dim config = AppSettings.HelperInstance
            config.permissions = New BitArray({True, False, True})
            config.enable_banner = True
            config.banner_ad_unit = "unit"
            config.ad_interval = 30
            config.color_primary = "#112233"
            config.json_nav_string = "[]"
            config.keystore_pass = "secret"
            config.keystore_alias = "key"
            form.CopyConfigToFields()
            For Each box In form.extras_box.Controls.OfType(Of CheckBox)()
                box.Checked = True
            Next
            form.web.Checked = True
            form.UrlTextBox.Text = "example.com/start"
            form.AppTitleBox.Text = "Title"
            form.PkgBlock1.Text = "org"
            form.PkgBlock2.Text = "site"
            form.PkgBlock3.Text = "app"
            form.VersionNameText.Text = "2.1"
            form.VersionCodeText.Text = "21"
            form.landscape.Checked = True
            form.AboutTextBox.Text = "First line" & vbCrLf & "second line"
            form.sharetext.Text = "Share"
            form.AppExitTextBox.Text = "Bye"
            form.nocache.Checked = True
            form.splash_custom.Checked = True
            form.duration.Text = "1500"
            form.err_page_custom.Checked = True
            form.ErrPageText.Text = Path.Combine(Folder, "error.html")
            form.pbarPicker.SelectedIndex = 2
            form.pbarCustom.Checked = True
            Raise(form, "pbarCustom_Click")
            form.ApkOutDir.Text = Folder
            form.ReleaseToolStripMenuItem.Checked = True
            form.DebugToolStripMenuItem.Checked = False
            Dim file = Path.Combine(Folder, Guid.NewGuid().ToString() & ".apkproj")
            Pick(form.save_project_dialog, file, "Save")
            Raise(form, "SaveToolStripMenuItem_Click")
            Assert.Equal("https://example.com/start", AppSettings.HelperInstance.app_url)
            Assert.False(AppSettings.HelperInstance.usesCleartextTraffic)
            Dim saved = Fields(form)
            Dim savedConfig = ConfigText()
            Raise(form, "NewToolStripMenuItem_Click")
            Assert.NotEqual(saved, Fields(form))
            AppSettings.IsSaved = False
            Pick(form.open_project_dialog, file, "Open")
            Raise(form, "OpenToolStripMenuItem_Click")
            Assert.Equal(saved, Fields(form))
            Assert.Equal(savedConfig, ConfigText())
            Assert.Equal({Path.Combine(Folder, "icon.png"), Path.Combine(Folder, "splash.png"), Path.Combine(Folder, "wheel.png"), Path.Combine(Folder, "release.jks")}, {form.IconPath, form.SplashPath, form.WheelPath, form.KeystorePath})
            Assert.True(form.admob_btn1.Checked AndAlso form.confNavBtn1.Checked)
            Assert.True(AppSettings.IsSaved)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
