''' <summary>
''' Exercises MainForm's configuration dialogs. Each test opens a form through WithForm, arms
''' WhenDialogOpens to fill in the dialog that a handler opens, raises the handler, and then asserts
''' on the shared AppSettings.HelperInstance and the form's on/off radio buttons. The tests cover
''' permission ticks, AdMob fields, the navigation drawer with and without a licence, and the colour
''' palette. Switching a feature off through its 0 button is checked to clear or keep the stored
''' values.
''' </summary>
Public Class DialogTests
    ''' <summary>Runs body on a shown MainForm, licensed or not, and puts AppSettings back afterwards.</summary>
    Private Shared Sub WithForm(licensed As Boolean, body As Action(Of MainForm))
        Dim form = OpenMainForm()
        ' A licensed run is modelled only by SecureToken being non-Nothing, so any object will do.
        If licensed Then AppSettings.SecureToken = New Object
        Try
            body(form)
        Finally
            ' AppSettings is shared across tests, so the token and saved flag are reset in Finally
            ' even when the body fails.
            AppSettings.SecureToken = Nothing
            AppSettings.IsSaved = True
            form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The match is on the exact caption. First throws when no box has it, which fails the test.
    ''' </summary>
    Private Shared Function Check(dialog As Form, caption As String) As CheckBox
        Return AllControls(dialog).OfType(Of CheckBox)().First(Function(c) c.Text = caption)
    End Function

    <Fact>
    Public Sub Permissions_TickedPermissionLandsInBitArray()
        WithForm(False,
            Sub(form)
                Dim outside As String() = Nothing
                WhenDialogOpens(Sub(d)
                                    Dim area = d.RectangleToScreen(d.ClientRectangle)
                                    ' This collects the captions of check boxes whose
                                    ' preferred-size rectangle, placed at the box's screen
                                    ' position, falls outside the dialog's client area. The list
                                    ' is asserted empty, so every permission must be fully
                                    ' visible.
                                    outside = AllControls(d).OfType(Of CheckBox)().Where(Function(c) Not area.Contains(New Drawing.Rectangle(c.PointToScreen(Drawing.Point.Empty), c.PreferredSize))).Select(Function(c) c.Text).ToArray()
                                    Check(d, "CAMERA").Checked = True
                                    ClickButton(d, "OK")
                                End Sub)
                Raise(form, "permissions_btn_Click")
                Assert.Empty(outside)
                Dim bits = AppSettings.HelperInstance.permissions
                Assert.Equal(MainForm.PermissionNames.Length, bits.Length)
                Assert.True(bits(Array.IndexOf(MainForm.PermissionNames, "android.permission.CAMERA")))
                ' The array is sized to PermissionNames and has exactly one bit set, for CAMERA.
                ' IsSaved turning False marks the change as unsaved.
                Assert.Equal(1, bits.Cast(Of Boolean)().Count(Function(b) b))
                Assert.False(AppSettings.IsSaved)
            End Sub)
    End Sub

    <Fact>
    Public Sub AdMob_FieldsStoredAndClearedWhenAdsTurnedOff()
        WithForm(False,
            Sub(form)
                Dim letterHandled As Boolean
                WhenDialogOpens(Sub(d)
                                    Check(d, "Show banner ads").Checked = True
                                    Check(d, "Show interstitial ads").Checked = True
                                    Dim texts = AllControls(d).OfType(Of TextBox)().ToArray()
                                    texts(0).Text = "banner-unit"
                                    texts(1).Text = "inter-unit"
                                    Dim letter As New KeyPressEventArgs("x"c)
                                    ' OnKeyPress is protected, so it is invoked by reflection to
                                    ' type a letter into the third box. A Handled of True means
                                    ' the interval box rejected the letter, while the digits 45
                                    ' set next are stored as ad_interval.
                                    GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(texts(2), {letter})
                                    letterHandled = letter.Handled
                                    texts(2).Text = "45"
                                    ClickButton(d, "OK")
                                End Sub)
                Raise(form, "admob_config_btn_Click")
                Dim cfg = AppSettings.HelperInstance
                Assert.True(letterHandled)
                Assert.True(cfg.enable_banner AndAlso cfg.enable_inter)
                Assert.Equal("banner-unit", cfg.banner_ad_unit)
                Assert.Equal("inter-unit", cfg.inter_ad_unit)
                Assert.Equal(45, cfg.ad_interval)
                Assert.True(form.admob_btn1.Checked)
                ' Turning ads off clears both flags but keeps the unit ids.
                Raise(form, "admob_btn0_Click")
                Assert.False(cfg.enable_banner OrElse cfg.enable_inter)
                Assert.Equal("banner-unit", cfg.banner_ad_unit)
            End Sub)
    End Sub

    <Fact>
    Public Sub NavigationDrawer_JsonStoredAndClearedWhenTurnedOff()
        WithForm(True,
            Sub(form)
                Const json = "[{""title"":""Home"",""url"":""index.html""}]"
                WhenDialogOpens(Sub(d)
                                    AllControls(d).OfType(Of TextBox)().Single().Text = json
                                    Check(d, "Put the About page in the drawer").Checked = True
                                    ClickButton(d, "OK")
                                End Sub)
                Raise(form, "NavConfigBtn_Click")
                Dim cfg = AppSettings.HelperInstance
                Assert.Equal(json, cfg.json_nav_string)
                Assert.True(cfg.about_in_nav)
                Assert.True(form.confNavBtn1.Checked)
                ' Turning the drawer off sets the JSON to Nothing and clears the About flag.
                Raise(form, "confNavBtn0_Click")
                Assert.Null(cfg.json_nav_string)
                Assert.False(cfg.about_in_nav)
            End Sub)
    End Sub

    <Fact>
    Public Sub NavigationDrawer_UnlicensedPromptsAndStaysOff()
        WithForm(False,
            Sub(form)
                form.confNavBtn1.Checked = True
                ' Without a licence, a prompt appears and is closed unanswered. The radio falls
                ' back to 0, and the config button prompts as well without storing JSON.
                WhenDialogOpens(Sub(d) d.Close())
                Raise(form, "confNavBtn1_Click")
                Assert.True(form.confNavBtn0.Checked)
                WhenDialogOpens(Sub(d) d.Close())
                Raise(form, "NavConfigBtn_Click")
                Assert.Null(AppSettings.HelperInstance.json_nav_string)
            End Sub)
    End Sub

    <Fact>
    Public Sub ColourPalette_ClickedBoxStoredAsThreeColours()
        WithForm(True,
            Sub(form)
                WhenDialogOpens(Sub(d)
                                    ' Box 6 picks the palette and Button1 confirms it.
                                    Raise(d, "ColorBox6_Click")
                                    Raise(d, "Button1_Click")
                                End Sub)
                Raise(form, "ColorConfigBtn_Click")
                Dim cfg = AppSettings.HelperInstance
                Assert.Equal("#2196F3", cfg.color_primary)
                Assert.Equal("#1769AA", cfg.color_dark)
                Assert.Equal("#90CAF9", cfg.color_light)
                ' #1769AA is 0x17 = 23, 0x69 = 105 and 0xAA = 170, so the form's dark preview
                ' matches the stored hex value.
                Assert.Equal(System.Drawing.Color.FromArgb(23, 105, 170).ToArgb(), form.PalleteBoxDark.BackColor.ToArgb())
                Dim shownDark As System.Drawing.Color
                WhenDialogOpens(Sub(d)
                                    ' Reopening the palette must show the stored dark colour in
                                    ' PictureBox2, which ToHtml turns back into the same hex.
                                    shownDark = DirectCast(d, ColorPaletteForm).PictureBox2.BackColor
                                    d.Close()
                                End Sub)
                Raise(form, "ColorConfigBtn_Click")
                Assert.Equal("#1769AA", System.Drawing.ColorTranslator.ToHtml(shownDark))
            End Sub)
    End Sub
End Class
