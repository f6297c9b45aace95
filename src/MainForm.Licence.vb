Partial Public NotInheritable Class MainForm

    ''' <summary>Licensed only when the licence server accepted an activation in this run.</summary>
    Friend Function IsLicensed() As Boolean
        Return AppSettings.SecureToken IsNot Nothing
    End Function

    ''' <summary>The site address from App.config; every page opened is under it.</summary>
    Private Shared SiteAddress As String

    ''' <summary>Reads the site address and the licence server's host and port from App.config, once.</summary>
    Private Shared Sub ReadAddresses()
        If SiteAddress IsNot Nothing Then Return
        Dim settings = Configuration.ConfigurationManager.AppSettings
        SiteAddress = settings("SiteAddress")
        AppSettings.ServerHost = settings("ServerHost")
        AppSettings.ServerPort = settings("ServerPort")
    End Sub

    ''' <summary>
    ''' Opens the page at path under the site address in the browser. On Unix Process.Start(url)
    ''' finds no program for an address, so xdg-open is run there by name.
    ''' </summary>
    Private Sub OpenPage(path As String)
        ReadAddresses()
        Dim url = SiteAddress & path
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start(New ProcessStartInfo("xdg-open", url) With {.UseShellExecute = False}).Dispose()
        Else
            Process.Start(url)
        End If
    End Sub

    ''' <summary>Says that the feature needs Pro and offers the purchase page.</summary>
    Friend Sub ShowProPrompt()
        If MessageBox.Show(Me, "This feature needs the Pro version. Open the purchase page?", UiStrings.buy_premium, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then OpenPage("pro")
    End Sub

    ''' <summary>True when licensed; otherwise shows the Pro prompt and returns False.</summary>
    Private Function ProAllowed() As Boolean
        If IsLicensed() Then Return True
        ShowProPrompt()
        Return False
    End Function

    Private Sub ProImageBox_Click(sender As Object, e As EventArgs)
        OpenPage("pro")
    End Sub

    ''' <summary>Hover changes the Pro box's BackColor, not its BorderStyle: Mono gives it a new window at each border change.</summary>
    Private Sub ProImageBox_MouseEnter(sender As Object, e As EventArgs)
        ProImageBox.BackColor = SystemColors.ControlDark
    End Sub

    Private Sub ProImageBox_MouseLeave(sender As Object, e As EventArgs)
        ProImageBox.ResetBackColor()
    End Sub

    Private Sub GooglePlayLogo_Click(sender As Object, e As EventArgs)
        OpenPage("apps")
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs)
        OpenPage("")
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        MessageBox.Show(Me, UiStrings.web2apk_title & " " & GetType(MainForm).Assembly.GetName().Version.ToString() & vbLf & UiStrings.license_info & ": " & If(IsLicensed(), "activated", "not activated"), UiStrings.about_us)
    End Sub

    Private Sub BuyProToolStripMenuItem_Click(sender As Object, e As EventArgs)
        OpenPage("pro")
    End Sub

    ''' <summary>
    ''' Sends the e-mail and key to the licence server as a form POST to /activate. It answers
    ''' "accepted TOKEN" or "refused REASON"; only an accepted answer sets the licensed state.
    ''' </summary>
    Private Sub ActivateNowToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If IsLicensed() Then
            MessageBox.Show(Me, UiStrings.your_software_is_already_activated, UiStrings.activation)
            Return
        End If
        Dim email, key As String
        Using dialog As New SettingsDialog(UiStrings.activation)
            Dim emailBox = dialog.AddText(UiStrings.registered_email, "")
            Dim keyBox = dialog.AddText(UiStrings.activation_key, "")
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            email = emailBox.Text.Trim()
            key = keyBox.Text.Trim()
        End Using
        If email = "" OrElse key = "" Then
            MessageBox.Show(Me, "Enter both the e-mail and the activation key.", UiStrings.activation)
            Return
        End If
        ReadAddresses()
        Dim answer As String
        Try
            Using client As New Net.WebClient
                Dim form As New Collections.Specialized.NameValueCollection From {{"email", email}, {"key", key}}
                answer = System.Text.Encoding.UTF8.GetString(client.UploadValues("http://" & AppSettings.ServerHost & ":" & AppSettings.ServerPort & "/activate", form))
            End Using
        Catch ex As Net.WebException
            MessageBox.Show(Me, "The licence server could not be reached; the copy stays unlicensed." & vbLf & ex.Message, UiStrings.activation)
            Return
        End Try
        Dim parts = answer.Split({" "c}, 2)
        If parts(0) = "accepted" AndAlso parts.Length = 2 Then
            AppSettings.SecureToken = parts(1)
            MessageBox.Show(Me, "Activation accepted. Pro features are unlocked.", UiStrings.activation)
        Else
            MessageBox.Show(Me, "The licence server refused the activation: " & If(parts.Length = 2, parts(1), answer), UiStrings.activation)
        End If
    End Sub

    Private Sub OnlineHelpToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        OpenPage("help")
    End Sub

    Private Sub WriteToUsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        OpenPage("contact")
    End Sub

    Private Sub OnlineFAQsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        OpenPage("faq")
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        OpenPage("updates")
    End Sub

    Private Sub CommunityForumsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        OpenPage("community")
    End Sub

    Private Sub pushproicon_Click(sender As Object, e As EventArgs)
        ProAllowed()
    End Sub

    Private Sub pushconfbtn_Click(sender As Object, e As EventArgs)
        pushbtn0_Click(sender, e)
    End Sub

    Private Sub DocumentationToolStripMenuItem_Click(sender As Object, e As EventArgs)
        OpenPage("docs")
    End Sub

    Private Sub IconBarUpdate_Click(sender As Object, e As EventArgs)
        CheckForUpdatesToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub IconBarAbout_Click(sender As Object, e As EventArgs)
        AboutToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub IconBarSupport_Click(sender As Object, e As EventArgs)
        OnlineHelpToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub Icon_Bar_Community_Click(sender As Object, e As EventArgs)
        CommunityForumsToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub IconBarDocumentation_Click(sender As Object, e As EventArgs)
        DocumentationToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub pullRefreshCheck_Click(sender As Object, e As EventArgs)
        If pullRefreshCheck.Checked AndAlso Not ProAllowed() Then pullRefreshCheck.Checked = False
    End Sub

    ''' <summary>Push notifications are Pro: unlicensed, every push control prompts and leaves them disabled.</summary>
    Private Sub pushbtn0_Click(sender As Object, e As EventArgs)
        If Not ProAllowed() Then pushbtn0.Checked = True
    End Sub

    Private Sub pushbtn1_Click(sender As Object, e As EventArgs)
        pushbtn0_Click(sender, e)
    End Sub

    Private Sub colorproicon_Click(sender As Object, e As EventArgs)
        pushproicon_Click(sender, e)
    End Sub

    Private Sub deepLinkingCheck_Click(sender As Object, e As EventArgs)
        If deepLinkingCheck.Checked AndAlso Not ProAllowed() Then deepLinkingCheck.Checked = False
    End Sub

End Class
