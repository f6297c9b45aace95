''' <summary>
''' Runs APK and AAB generation end to end and inspects the results with the aapt, apksigner,
''' jarsigner and jar tools. Each test gets a fresh temporary folder holding a one-page local site
''' and a shown MainForm filled with a title, package, version and output folder. The test then
''' raises the form's handlers, answers the message box each one shows, and checks what was written.
''' Refusal paths, the Debug and Release menu and the Java check are covered too. Dispose closes the
''' form and deletes the folder.
''' </summary>
Public Class BuildTests
    Implements IDisposable

    ''' <summary>
    ''' A GUID-named folder per instance means tests never share files. xUnit builds one instance
    ''' per test and disposes it afterwards.
    ''' </summary>
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "buildtests-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Field initializers run before the constructor body, so the form already exists when New
    ''' fills it in.
    ''' </summary>
    Private ReadOnly Form As MainForm = OpenMainForm()

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Root, "site"))
        File.WriteAllText(Path.Combine(Root, "site", "index.html"), "<p>Hello</p>")
        Form.local.Checked = True
        Form.UrlTextBox.Text = Path.Combine(Root, "site")
        Form.AppTitleBox.Text = "Hello App"
        ' The three blocks are expected to come out as the package name com.example.hello in the
        ' badging check.
        Form.PkgBlock1.Text = "com"
        Form.PkgBlock2.Text = "example"
        Form.PkgBlock3.Text = "hello"
        Form.VersionNameText.Text = "2.5"
        Form.VersionCodeText.Text = "7"
        Form.ApkOutDir.Text = Path.Combine(Root, "out")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.Delete(Root, True)
    End Sub

    ''' <summary>Raises a handler, answers the message box it shows with OK, and returns the message.</summary>
    Private Function Answered(handler As String) As String
        Dim message As String = Nothing
        ' This is armed before Raise because the handler's message box blocks until it is
        ' answered, and the timer ticks inside that modal loop. If no dialog opens, message stays
        ' Nothing.
        WhenDialogOpens(
            Sub(d)
                message = MessageText(d)
                ClickButton(d, "OK")
            End Sub)
        Raise(Form, handler)
        Return message
    End Function

    ''' <summary>Runs a tool in Root, asserts that it succeeds and returns what it printed.</summary>
    Private Function Tool(file As String, args As String) As String
        Dim info As New ProcessStartInfo(file, args) With {.WorkingDirectory = Root, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Process.Start(info)
            ' Standard output and standard error are joined into one string. It serves as the
            ' failure message and as the return value, so assertions can match text from either
            ' stream.
            Dim output = p.StandardOutput.ReadToEnd() & p.StandardError.ReadToEnd()
            p.WaitForExit()
            Assert.True(p.ExitCode = 0, output)
            Return output
        End Using
    End Function

    Private Function Entry(archive As String, name As String) As String
        ' jar xf extracts relative to the working directory Root, which is why the entry is then
        ' read from Root/name.
        Tool("jar", "xf """ & archive & """ " & name)
        Return File.ReadAllText(Path.Combine(Root, name))
    End Function

    <Fact>
    Public Sub GenerateApk_WritesSignedApkWithTheProject()
        Dim camera = Array.IndexOf(MainForm.PermissionNames, "android.permission.CAMERA")
        ' A fresh bit array with only CAMERA set is why VIBRATE must be absent from the badging.
        AppSettings.HelperInstance.permissions = New BitArray(MainForm.PermissionNames.Length)
        AppSettings.HelperInstance.permissions(camera) = True
        Form.landscape.Checked = True
        Form.httpsOnlyCheck.Checked = True
        Form.AppTitleBox.Text = "Hello/App"
        ' The slash in the title becomes an underscore in the file name, while the application
        ' label keeps it.
        Dim apk = Path.Combine(Root, "out", "Hello_App.apk")
        Assert.Contains(apk, Answered("GenApkBtn_Click"))
        Dim badging = Tool("aapt", "dump badging """ & apk & """")
        Assert.Contains("package: name='com.example.hello' versionCode='7' versionName='2.5'", badging)
        Assert.Contains("application-label:'Hello/App'", badging)
        Assert.Contains("uses-permission: name='android.permission.CAMERA'", badging)
        Assert.DoesNotContain("android.permission.VIBRATE", badging)
        Dim manifest = Tool("aapt", "dump xmltree """ & apk & """ AndroidManifest.xml")
        ' These are the attribute dumps expected after ticking landscape and HTTPS-only above.
        Assert.Contains("screenOrientation(0x0101001e)=(type 0x10)0x0", manifest)
        Assert.Contains("usesCleartextTraffic(0x010104ec)=(type 0x12)0x0", manifest)
        Tool("apksigner", "verify """ & apk & """")
        Assert.Contains("app_title=Hello/App", Entry(apk, "assets/config.txt"))
    End Sub

    <Fact>
    Public Sub GenerateApk_RefusesWithoutTitleOrReleaseKeystore()
        Form.AppTitleBox.Text = ""
        Assert.Contains("app title", Answered("GenApkBtn_Click"))
        Form.AppTitleBox.Text = "Hello App"
        Raise(Form, "ReleaseToolStripMenuItem_Click")
        ' Release mode with no keystore chosen must give the signing warning instead of a build.
        Assert.Equal(UiStrings.app_sign_warning, Answered("BuildAPKToolStripMenuItem_Click"))
        ' Neither refusal may have created the output folder.
        Assert.False(Directory.Exists(Path.Combine(Root, "out")))
    End Sub

    <Fact>
    Public Sub GenerateAab_InReleaseSignsWithTheChosenKeystore()
        Dim store = Path.Combine(Root, "release.jks")
        ' The store password contains a double quote. It is escaped here for keytool's command
        ' line, so the keystore's password is se"cret1, as typed into the dialog's second box.
        Tool("keytool", "-genkeypair -keystore """ & store & """ -storetype JKS -storepass ""se\""cret1"" -keypass secret2 -alias mykey -keyalg RSA -dname CN=ReleaseOwner")
        WhenDialogOpens(
            Sub(d)
                ' The boxes are taken in control order: keystore path, store password, alias and
                ' key password.
                Dim boxes = AllControls(d).OfType(Of TextBox)().ToList()
                boxes(0).Text = store
                boxes(1).Text = "se""cret1"
                boxes(2).Text = "mykey"
                boxes(3).Text = "secret2"
                ClickButton(d, "OK")
            End Sub)
        Raise(Form, "SigningKeystoreToolStripMenuItem_Click")
        Raise(Form, "ReleaseToolStripMenuItem_Click")
        ' A space in the title is kept in the bundle's file name.
        Dim aab = Path.Combine(Root, "out", "Hello App.aab")
        Assert.Contains(aab, Answered("GenAabBtn_Click"))
        Dim verified = Tool("jarsigner", "-verify -verbose -certs """ & aab & """")
        Assert.Contains("jar verified.", verified)
        Assert.Contains("CN=ReleaseOwner", verified)
        Assert.Contains("base/manifest/AndroidManifest.xml", verified)
        Assert.Contains("base/dex/classes.dex", verified)
        ' The bundled config must not carry either keystore password.
        Assert.DoesNotContain("secret", Entry(aab, "base/assets/config.txt"))
    End Sub

    <Fact>
    Public Sub BuildMode_MenuSetsDebugFlagAndCheckMark()
        Raise(Form, "ReleaseToolStripMenuItem_Click")
        Assert.False(AppSettings.HelperInstance.isdebug)
        Assert.True(Form.ReleaseToolStripMenuItem.Checked)
        Assert.False(Form.DebugToolStripMenuItem.Checked)
        Raise(Form, "DebugToolStripMenuItem_Click")
        Assert.True(AppSettings.HelperInstance.isdebug)
        Assert.True(Form.DebugToolStripMenuItem.Checked)
        Assert.False(Form.ReleaseToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub CheckJava_ShowsVersionOrSaysItIsMissing()
        Assert.Contains("version", Answered("CheckJavaVersionToolStripMenuItem_Click"))
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' Root holds no java, so the check has to report it as missing. PATH is process-wide, so
        ' it is restored in Finally.
        Environment.SetEnvironmentVariable("PATH", Root)
        Try
            Assert.Contains("not found", Answered("CheckJavaVersionToolStripMenuItem_Click"))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub
End Class
