Partial Public NotInheritable Class MainForm

    Private Sub permissions_btn_Click(sender As Object, e As EventArgs)
        Dim cfg = AppSettings.HelperInstance
        ' A project with no permissions gets an all-false array sized to PermissionNames, so the
        ' dialog can index every entry.
        If cfg.permissions Is Nothing Then cfg.permissions = New BitArray(PermissionNames.Length)
        Using dialog As New SettingsDialog(UiStrings.customize_app_permissions)
            ' Box i is tied to bit i, and its label drops the android.permission. prefix.
            Dim boxes = PermissionNames.Select(Function(name, i) dialog.AddCheck(name.Replace("android.permission.", ""), cfg.permissions(i))).ToArray()
            ' Cancelling returns from inside the Using block, so IsSaved is not cleared.
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            For i = 0 To boxes.Length - 1
                cfg.permissions(i) = boxes(i).Checked
            Next
        End Using
        AppSettings.IsSaved = False
    End Sub

    Private Sub admob_config_btn_Click(sender As Object, e As EventArgs)
        Dim cfg = AppSettings.HelperInstance
        Using dialog As New SettingsDialog(UiStrings.admob_monetization)
            Dim banner = dialog.AddCheck("Show banner ads", cfg.enable_banner)
            Dim bannerUnit = dialog.AddText("Banner ad unit ID", cfg.banner_ad_unit)
            Dim inter = dialog.AddCheck("Show interstitial ads", cfg.enable_inter)
            Dim interUnit = dialog.AddText("Interstitial ad unit ID", cfg.inter_ad_unit)
            Dim perTime = dialog.AddCheck("Show interstitials by time rather than by page count", cfg.inter_per_time)
            Dim interval = dialog.AddText("Interstitial interval", cfg.ad_interval.ToString())
            ' Nine digits keep the value below Integer's maximum, so CInt cannot overflow. For
            ' example, 999999999 is under 2147483647.
            interval.MaxLength = 9
            AddHandler interval.KeyPress, Sub(box, key) DigitsOnly(key)
            Dim atLaunch = dialog.AddCheck("Show an interstitial at launch", cfg.show_inter_at_launch)
            Dim npa = dialog.AddCheck("Show non-personalised ads only", cfg.display_npa)
            Dim ask = dialog.AddCheck("Ask the user's consent to personalised ads", cfg.ask_allow)
            Dim overlap = dialog.AddCheck("Keep the banner from covering the page", cfg.prevent_overlap)
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            cfg.enable_banner = banner.Checked
            cfg.banner_ad_unit = bannerUnit.Text
            cfg.enable_inter = inter.Checked
            cfg.inter_ad_unit = interUnit.Text
            cfg.inter_per_time = perTime.Checked
            ' Val reads the leading number and gives 0 for empty text. Pasted text is not filtered
            ' by the key handler, so 12abc becomes 12.
            cfg.ad_interval = CInt(Val(interval.Text))
            cfg.show_inter_at_launch = atLaunch.Checked
            cfg.display_npa = npa.Checked
            cfg.ask_allow = ask.Checked
            cfg.prevent_overlap = overlap.Checked
        End Using
        ' Turning either kind of ad on selects the ads-on button. Turning both off here leaves the
        ' buttons as they were.
        If cfg.enable_banner OrElse cfg.enable_inter Then admob_btn1.Checked = True
        AppSettings.IsSaved = False
    End Sub

    Private Sub admob_btn0_Click(sender As Object, e As EventArgs)
        ' Turning ads off clears both flags but keeps the ad unit IDs.
        AppSettings.HelperInstance.enable_banner = False
        AppSettings.HelperInstance.enable_inter = False
        AppSettings.IsSaved = False
    End Sub

    Private Sub admob_btn1_Click(sender As Object, e As EventArgs)
        AppSettings.IsSaved = False
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs)
        ' When unlicensed, entering the group shows the Pro prompt. The result is ignored here.
        ProAllowed()
    End Sub

    Private Sub NavConfigBtn_Click(sender As Object, e As EventArgs)
        If Not ProAllowed() Then Return
        Dim cfg = AppSettings.HelperInstance
        Using dialog As New SettingsDialog(GroupBox3.Text)
            Dim json = dialog.AddText("Menu items (JSON)", cfg.json_nav_string, multiline:=True)
            json.AcceptsReturn = True
            Dim about = dialog.AddCheck("Put the About page in the drawer", cfg.about_in_nav)
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            cfg.json_nav_string = json.Text
            cfg.about_in_nav = about.Checked
        End Using
        ' The drawer-on button is selected whenever the drawer has content.
        If cfg.about_in_nav OrElse cfg.json_nav_string <> "" Then confNavBtn1.Checked = True
        AppSettings.IsSaved = False
    End Sub

    ''' <summary>AppConfig has no drawer flag: the drawer is built when it has menu items, so off clears them.</summary>
    Private Sub confNavBtn0_Click(sender As Object, e As EventArgs)
        AppSettings.HelperInstance.json_nav_string = Nothing
        AppSettings.HelperInstance.about_in_nav = False
        AppSettings.IsSaved = False
    End Sub

    Private Sub confNavBtn1_Click(sender As Object, e As EventArgs)
        If ProAllowed() Then
            AppSettings.IsSaved = False
        Else
            ' When unlicensed, the choice reverts to drawer off.
            confNavBtn0.Checked = True
        End If
    End Sub

    Private Sub ColorConfigBtn_Click(sender As Object, e As EventArgs)
        If Not ProAllowed() Then Return
        Using palette As New ColorPaletteForm
            ' Cancelling returns before the palette is refreshed or the project is marked as
            ' changed.
            If palette.ShowDialog(Me) <> DialogResult.OK Then Return
        End Using
        ' The palette boxes are refreshed from AppSettings.HelperInstance after the form closes.
        ShowPalette()
        AppSettings.IsSaved = False
    End Sub

End Class
