Partial Public NotInheritable Class MainForm

    Private Const FrameworkApk As String = "/usr/share/android-framework-res/framework-res.apk"

    ''' <summary>
    ''' False selects the APK path, in which apktool builds the package, zipalign aligns it and
    ''' apksigner signs it.
    ''' </summary>
    Private Sub GenApkBtn_Click(sender As Object, e As EventArgs)
        BuildApp(False)
    End Sub

    Private Sub BuildAPKToolStripMenuItem_Click(sender As Object, e As EventArgs)
        BuildApp(False)
    End Sub

    ''' <summary>
    ''' True selects the bundle path, in which PackBundle makes an .aab and jarsigner then signs
    ''' that file in place.
    ''' </summary>
    Private Sub GenAabBtn_Click(sender As Object, e As EventArgs)
        BuildApp(True)
    End Sub

    Private Sub DebugToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SetBuildMode(True)
    End Sub

    Private Sub ReleaseToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SetBuildMode(False)
    End Sub

    ''' <summary>
    ''' Keeps the two menu items mutually exclusive and the config flag in step with them.
    ''' CopyFieldsToConfig later reads isdebug back from DebugToolStripMenuItem.Checked, so the
    ''' check mark decides the build mode at build time, not only the flag.
    ''' </summary>
    Private Sub SetBuildMode(debug As Boolean)
        AppSettings.HelperInstance.isdebug = debug
        DebugToolStripMenuItem.Checked = debug
        ReleaseToolStripMenuItem.Checked = Not debug
        AppSettings.IsSaved = False
    End Sub

    Private Sub SigningKeystoreToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim config = AppSettings.HelperInstance
        ' Any trailing dots on the menu text are trimmed off to give the dialog its title.
        Using dialog As New SettingsDialog(SigningKeystoreToolStripMenuItem.Text.TrimEnd("."c))
            Dim storeBox = dialog.AddFile("Keystore file", KeystorePath, "Keystores (*.jks;*.keystore)|*.jks;*.keystore|All files (*.*)|*.*")
            Dim pass = dialog.AddText("Keystore password", config.keystore_pass, password:=True)
            Dim keyAlias = dialog.AddText("Key alias", config.keystore_alias)
            Dim aliasPass = dialog.AddText("Key password", config.keystore_alias_pass, password:=True)
            ' Cancelling returns before any field is written, so a cancelled dialog changes
            ' nothing and leaves IsSaved as it was.
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            KeystorePath = storeBox.Text
            config.keystore_pass = pass.Text
            config.keystore_alias = keyAlias.Text
            config.keystore_alias_pass = aliasPass.Text
            AppSettings.IsSaved = False
        End Using
    End Sub

    Private Sub CheckJavaVersionToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim text As String
        Try
            ' java prints its version to standard error, which RunToolIn appends to the text it
            ' returns, so the version still reaches the message box.
            text = RunTool("java", "-version")
        Catch ex As ComponentModel.Win32Exception
            text = "Java was not found. Install a Java runtime (JDK 11 or later) and put java on the PATH."
        End Try
        MessageBox.Show(Me, text, CheckJavaVersionToolStripMenuItem.Text)
    End Sub

    Private Shared Function RunTool(file As String, ParamArray args As String()) As String
        ' An empty folder leaves WorkingDirectory empty, so the tool starts in the current
        ' directory.
        Return RunToolIn("", file, args)
    End Function

    ''' <summary>Runs a tool in a folder and returns what it printed; throws with that output when it fails.</summary>
    Private Shared Function RunToolIn(folder As String, file As String, args As String()) As String
        ' Each argument is quoted separately by Quoted and then joined with single spaces.
        Dim info As New ProcessStartInfo(file, String.Join(" ", args.Select(AddressOf Quoted))) With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .CreateNoWindow = True}
        Using p = Process.Start(info)
            ' Standard error is read in the background while standard output is read to its end.
            ' Reading both streams one after the other could stall if the tool fills the error
            ' pipe while the output read is waiting.
            Dim errors = p.StandardError.ReadToEndAsync()
            ' The two streams are joined, output first and then errors, not interleaved as
            ' printed.
            Dim output = p.StandardOutput.ReadToEnd() & errors.Result
            p.WaitForExit()
            ' The combined text goes into the exception message, and BuildApp shows that message
            ' in its error box.
            If p.ExitCode <> 0 Then Throw New ApplicationException(file & " failed:" & vbCrLf & output)
            Return output
        End Using
    End Function

    ''' <summary>
    ''' Quotes an argument so that the tool receives it whole, quotes and backslashes included: Mono on
    ''' Unix splits the command line as a shell does, Windows by the C runtime's rules.
    ''' </summary>
    Private Shared Function Quoted(arg As String) As String
        ' For example, a\b"c becomes "a\\b\"c": each backslash is doubled first, then each quote
        ' gets a backslash, and the whole is wrapped in quotes.
        If Environment.OSVersion.Platform = PlatformID.Unix Then Return """" & arg.Replace("\", "\\").Replace("""", "\""") & """"
        ' Backslashes just before a quote are doubled and the quote is escaped, so a\"b becomes
        ' a\\\"b. Trailing backslashes are doubled so they cannot escape the closing quote, so
        ' C:\dir\ becomes "C:\dir\\".
        Return """" & System.Text.RegularExpressions.Regex.Replace(System.Text.RegularExpressions.Regex.Replace(arg, "(\\*)""", "$1$1\"""), "(\\+)$", "$1$1") & """"
    End Function

    ''' <summary>Names the first input that a build needs and the project lacks, or returns Nothing.</summary>
    Private Function MissingInput(config As AppConfig) As String
        ' The checks run in a fixed order and the first gap wins, so a project with neither title
        ' nor package reports only the title.
        If String.IsNullOrWhiteSpace(config.app_title) Then Return "the app title"
        ' All three package parts are required.
        If {config.PrimaryPackage, config.SecondaryPackage, config.TertiaryPackage}.Any(Function(p) String.IsNullOrWhiteSpace(p)) Then Return "the package name"
        ' A web project needs only a non-blank address. For a local project app_url is a folder
        ' path, and that folder must hold index.html.
        If config.web_type Then
            If String.IsNullOrWhiteSpace(config.app_url) Then Return "the website address"
        ElseIf String.IsNullOrWhiteSpace(config.app_url) OrElse Not File.Exists(Path.Combine(config.app_url, "index.html")) Then
            Return "an HTML folder holding index.html"
        End If
        If String.IsNullOrWhiteSpace(config.ver_code) Then Return "the version code"
        ' The output folder is read from the window, not from the config.
        If String.IsNullOrWhiteSpace(ApkOutDir.Text) Then Return "the output folder"
        Return Nothing
    End Function

    Private Sub BuildApp(bundle As Boolean)
        ' The window is copied into the config first, so the checks and the build see unsaved
        ' edits.
        CopyFieldsToConfig()
        Dim config = AppSettings.HelperInstance
        Dim missing = MissingInput(config)
        If missing IsNot Nothing Then
            MessageBox.Show(Me, "The app cannot be built: " & missing & " is missing.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' Release needs an existing keystore file. Debug builds sign with the keystore that
        ' SigningKey creates.
        If Not config.isdebug AndAlso Not File.Exists(KeystorePath) Then
            MessageBox.Show(Me, UiStrings.app_sign_warning, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' Each build gets its own temporary folder, named appbuild- plus 32 hex digits, so builds
        ' never share files. The Finally block deletes it.
        Dim root = Path.Combine(Path.GetTempPath(), "appbuild-" & Guid.NewGuid().ToString("N"))
        Dim work = Path.Combine(root, "app")
        ' Characters that are not allowed in file names split the title, and the pieces are joined
        ' with underscores. For example, the title A/B becomes A_B.apk, or A_B.aab for a bundle.
        Dim target = Path.Combine(ApkOutDir.Text, String.Join("_", config.app_title.Split(Path.GetInvalidFileNameChars())) & If(bundle, ".aab", ".apk"))
        Cursor = Cursors.WaitCursor
        Try
            CopyFolder(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "template"), work)
            ApplyProject(config, work)
            Directory.CreateDirectory(ApkOutDir.Text)
            ' Any old output is deleted first, so a failed build leaves no older file under the
            ' target name. File.Delete does not throw when the file is absent.
            File.Delete(target)
            ' The array holds keystore, store password, alias and key password, in that order, at
            ' indexes 0 to 3.
            Dim key = SigningKey(config)
            If bundle Then
                PackBundle(work, root, target)
                ' jarsigner takes the alias as its last argument, after the file to sign.
                RunTool("jarsigner", "-keystore", key(0), "-storepass", key(1), "-keypass", key(3), target, key(2))
            Else
                RunTool("apktool", "b", work, "-o", Path.Combine(root, "unsigned.apk"))
                ' Alignment has to come before apksigner signs, because changing the file after
                ' signing would invalidate the signature.
                RunTool("zipalign", "-f", "4", Path.Combine(root, "unsigned.apk"), Path.Combine(root, "aligned.apk"))
                RunTool("apksigner", "sign", "--ks", key(0), "--ks-pass", "pass:" & key(1), "--ks-key-alias", key(2), "--key-pass", "pass:" & key(3), "--out", target, Path.Combine(root, "aligned.apk"))
            End If
            MessageBox.Show(Me, "The app was built: " & target, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
            ' root may not exist if the build failed before the template copy created it.
            If Directory.Exists(root) Then Directory.Delete(root, True)
        End Try
    End Sub

    ''' <summary>Writes the project into the template copy in work: manifest, texts, icon and assets.</summary>
    Private Sub ApplyProject(config As AppConfig, work As String)
        Dim manifestPath = Path.Combine(work, "AndroidManifest.xml")
        ' This builds one uses-permission element for each set bit of config.permissions, using
        ' the bit's index into PermissionNames. A null array, or one shorter than PermissionNames,
        ' adds none for the missing bits. Each element is followed by a newline and four spaces so
        ' the next tag keeps its indent.
        Dim permissions = ""
        For i = 0 To PermissionNames.Length - 1
            If config.permissions IsNot Nothing AndAlso i < config.permissions.Count AndAlso config.permissions(i) Then
                permissions &= "<uses-permission android:name=""" & PermissionNames(i) & """/>" & vbLf & "    "
            End If
        Next
        ' An empty orientation becomes unspecified, which leaves the template's value unchanged.
        Dim orientation = If(String.IsNullOrEmpty(config.app_orientation), "unspecified", config.app_orientation)
        ' Each Replace matches an exact literal in the template manifest. Any literal not found
        ' leaves the template value in place. The version code is not escaped because
        ' VersionCodeText holds only digits, while the version name is XML-escaped. The permission
        ' elements go in just before the application tag.
        File.WriteAllText(manifestPath, File.ReadAllText(manifestPath) _
            .Replace("package=""app.template""", "package=""" & config.PrimaryPackage & "." & config.SecondaryPackage & "." & config.TertiaryPackage & """") _
            .Replace("android:versionCode=""1""", "android:versionCode=""" & config.ver_code & """") _
            .Replace("android:versionName=""1.0""", "android:versionName=""" & XmlText(config.ver_name) & """") _
            .Replace("android:screenOrientation=""unspecified""", "android:screenOrientation=""" & orientation & """") _
            .Replace("android:usesCleartextTraffic=""true""", "android:usesCleartextTraffic=""" & config.usesCleartextTraffic.ToString().ToLowerInvariant() & """") _
            .Replace("<application", permissions & "<application"))
        Dim stringsPath = Path.Combine(work, "res", "values", "strings.xml")
        ' The title replaces the >App< placeholder in the template's strings file.
        Dim strings = File.ReadAllText(stringsPath).Replace(">App<", ">" & ResourceText(config.app_title) & "<")
        ' A web project replaces the built-in start page with its address. A local project keeps
        ' the asset page, which the copy below fills.
        If config.web_type Then strings = strings.Replace(">file:///android_asset/index.html<", ">" & ResourceText(config.app_url) & "<")
        File.WriteAllText(stringsPath, strings)
        Dim assets = Path.Combine(work, "assets")
        ' The HTML folder's contents go straight into assets, so its index.html lands at
        ' assets/index.html.
        If Not config.web_type Then CopyFolder(config.app_url, assets)
        If Not String.IsNullOrEmpty(IconPath) Then
            ' Loading and saving re-encodes any readable image as PNG, and the Using block
            ' releases the source image.
            Using icon = Image.FromFile(IconPath)
                icon.Save(Path.Combine(work, "res", "mipmap", "ic_launcher.png"), Imaging.ImageFormat.Png)
            End Using
        End If
        ' The splash and wheel files keep their own extensions, while the error page is always
        ' saved as error.html.
        If splash_custom.Checked AndAlso Not String.IsNullOrEmpty(SplashPath) Then File.Copy(SplashPath, Path.Combine(assets, "splash" & Path.GetExtension(SplashPath)), True)
        If Not config.default_wheel AndAlso Not String.IsNullOrEmpty(WheelPath) Then File.Copy(WheelPath, Path.Combine(assets, "wheel" & Path.GetExtension(WheelPath)), True)
        If err_page_custom.Checked AndAlso Not String.IsNullOrEmpty(ErrPageText.Text) Then File.Copy(ErrPageText.Text, Path.Combine(assets, "error.html"), True)
        ' config.txt gets one line per AppConfig property in the form name=value. Properties
        ' starting with keystore_ are left out, so signing passwords are not copied into the app's
        ' assets.
        Dim lines As New List(Of String)
        For Each prop In GetType(AppConfig).GetProperties()
            If prop.Name.StartsWith("keystore_") Then Continue For
            Dim value = prop.GetValue(config)
            If TypeOf value Is BitArray Then value = BitsText(value)
            ' Bit arrays are written as 0/1 text, and CR and LF become \r and \n so each value
            ' stays on one line. For example, an about text of Hi, line break, there is written as
            ' about_text=Hi\nthere. A Nothing value gives name= with nothing after it.
            lines.Add(prop.Name & "=" & Convert.ToString(value).Replace(vbCr, "\r").Replace(vbLf, "\n"))
        Next
        File.WriteAllLines(Path.Combine(assets, "config.txt"), lines)
    End Sub

    ''' <summary>Builds the base module (proto resources, dex, assets) and has bundletool pack it.</summary>
    Private Shared Sub PackBundle(work As String, root As String, target As String)
        ' This lays out the module the way bundletool expects: manifest/ and dex/ folders, with
        ' resources and assets at the top level.
        Dim moduleDir = Path.Combine(root, "module")
        Directory.CreateDirectory(Path.Combine(moduleDir, "manifest"))
        Directory.CreateDirectory(Path.Combine(moduleDir, "dex"))
        RunTool("aapt2", "compile", "--dir", Path.Combine(work, "res"), "-o", Path.Combine(root, "res.zip"))
        ' bundletool needs resources in protocol-buffer format, so the link uses --proto-format
        ' and puts the assets in the same output.
        RunTool("aapt2", "link", "--proto-format", "-I", FrameworkApk, "--manifest", Path.Combine(work, "AndroidManifest.xml"),
                "-A", Path.Combine(work, "assets"), "-o", Path.Combine(root, "base.apk"), Path.Combine(root, "res.zip"))
        ' jar xf extracts into the current directory, so it is run with moduleDir as its working
        ' folder.
        RunToolIn(moduleDir, "jar", {"xf", Path.Combine(root, "base.apk")})
        ' The extracted manifest is moved into manifest/, where the module layout requires it.
        File.Move(Path.Combine(moduleDir, "AndroidManifest.xml"), Path.Combine(moduleDir, "manifest", "AndroidManifest.xml"))
        RunTool("smali", "assemble", Path.Combine(work, "smali"), "-o", Path.Combine(moduleDir, "dex", "classes.dex"))
        ' The M flag adds no JAR manifest, and -C moduleDir . puts the module's contents at the
        ' root of the zip.
        RunTool("jar", "cfM", Path.Combine(root, "base.zip"), "-C", moduleDir, ".")
        RunTool("bundletool", "build-bundle", "--modules=" & Path.Combine(root, "base.zip"), "--output=" & target)
    End Sub

    ''' <summary>Keystore, store password, alias and key password: the user's in Release, else a debug keystore made once.</summary>
    Private Function SigningKey(config As AppConfig) As String()
        ' In Release the user's keystore and credentials are used as entered.
        If Not config.isdebug Then Return {KeystorePath, config.keystore_pass, config.keystore_alias, config.keystore_alias_pass}
        ' The debug keystore is created once and then reused, so every Debug build is signed with
        ' the same key.
        Dim store = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "App", "debug.keystore")
        If Not File.Exists(store) Then
            Directory.CreateDirectory(Path.GetDirectoryName(store))
            RunTool("keytool", "-genkeypair", "-keystore", store, "-storepass", "android", "-keypass", "android", "-alias", "androiddebugkey",
                    "-keyalg", "RSA", "-keysize", "2048", "-validity", "10000", "-dname", "CN=Android Debug,O=Android,C=US")
        End If
        Return {store, "android", "androiddebugkey", "android"}
    End Function

    ''' <summary>
    ''' Copies recursively, overwriting files of the same name, so the source is merged into any
    ''' existing target.
    ''' </summary>
    Private Shared Sub CopyFolder(source As String, target As String)
        Directory.CreateDirectory(target)
        For Each file In Directory.GetFiles(source)
            IO.File.Copy(file, Path.Combine(target, Path.GetFileName(file)), True)
        Next
        For Each folder In Directory.GetDirectories(source)
            CopyFolder(folder, Path.Combine(target, Path.GetFileName(folder)))
        Next
    End Sub

    Private Shared Function XmlText(text As String) As String
        ' SecurityElement.Escape replaces & < > " and '. Nothing becomes an empty string.
        Return Security.SecurityElement.Escape(If(text, ""))
    End Function

    ''' <summary>Escapes text for an Android string resource, where quotes and backslashes need a backslash.</summary>
    Private Shared Function ResourceText(text As String) As String
        ' Backslashes are doubled first, so the backslashes added for quotes are not doubled
        ' again. For example, It's becomes It\'s and then It\&apos;s.
        Return XmlText(text.Replace("\", "\\").Replace("'", "\'").Replace("""", "\"""))
    End Function

End Class
