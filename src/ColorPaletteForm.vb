Partial Public Class ColorPaletteForm

    ''' <summary>
    ''' Handlers are attached after InitializeComponent because the control fields must be assigned
    ''' first; AddHandler on a field still Nothing throws NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Load is hooked here rather than by a Handles clause, so if this line is removed
        ' ColorPaletteForm_Load never runs and the three preview boxes keep their designer
        ' colours.
        AddHandler Me.Load, AddressOf ColorPaletteForm_Load
        AddHandler Button1.Click, AddressOf Button1_Click
        ' Each colour box needs its own line here; Button2, the link labels and PictureBox1 to 3
        ' get no handler from this constructor.
        AddHandler ColorBox1.Click, AddressOf ColorBox1_Click
        ' The order of these lines does not matter, because each box is wired to its own handler
        ' and no handler depends on another having run.
        AddHandler ColorBox3.Click, AddressOf ColorBox3_Click
        AddHandler ColorBox2.Click, AddressOf ColorBox2_Click
        AddHandler ColorBox4.Click, AddressOf ColorBox4_Click
        AddHandler ColorBox5.Click, AddressOf ColorBox5_Click
        AddHandler ColorBox6.Click, AddressOf ColorBox6_Click
        AddHandler ColorBox12.Click, AddressOf ColorBox12_Click
        AddHandler ColorBox11.Click, AddressOf ColorBox11_Click
        AddHandler ColorBox10.Click, AddressOf ColorBox10_Click
        AddHandler ColorBox8.Click, AddressOf ColorBox8_Click
        AddHandler ColorBox9.Click, AddressOf ColorBox9_Click
        AddHandler ColorBox7.Click, AddressOf ColorBox7_Click
        AddHandler ColorBox13.Click, AddressOf ColorBox13_Click
        AddHandler ColorBox14.Click, AddressOf ColorBox14_Click
        AddHandler ColorBox21.Click, AddressOf ColorBox21_Click
        AddHandler ColorBox20.Click, AddressOf ColorBox20_Click
        AddHandler ColorBox19.Click, AddressOf ColorBox19_Click
        AddHandler ColorBox18.Click, AddressOf ColorBox18_Click
        AddHandler ColorBox16.Click, AddressOf ColorBox16_Click
        AddHandler ColorBox17.Click, AddressOf ColorBox17_Click
        AddHandler ColorBox15.Click, AddressOf ColorBox15_Click
    End Sub

    Private Sub ColorPaletteForm_Load(sender As Object, e As EventArgs)
        ' Only color_primary is checked, because Button1_Click always writes all three keys
        ' together; if it is set, the stored dark and light values are shown as saved rather than
        ' derived again from the primary.
        Dim cfg = AppSettings.HelperInstance
        If cfg.color_primary Is Nothing Then
            Preview(ColorBox1.BackColor)
            Return
        End If
        ' ColorTranslator.FromHtml reads the "#RRGGBB" form that Hex writes, so "#C86432" loads
        ' back as R 200, G 100, B 50.
        PictureBox1.BackColor = ColorTranslator.FromHtml(cfg.color_primary)
        PictureBox2.BackColor = ColorTranslator.FromHtml(cfg.color_dark)
        PictureBox3.BackColor = ColorTranslator.FromHtml(cfg.color_light)
    End Sub

    ''' <summary>Shows the picked colour as primary, 0.7 of it as dark and half way to white as light.</summary>
    Private Sub Preview(c As Color)
        ' The primary is shown with the picked colour's own alpha, but the dark and light shades
        ' built by three-argument FromArgb are always fully opaque.
        PictureBox1.BackColor = c
        ' For R 200, G 100, B 50 this gives dark 140, 70, 35; each channel stays between 0 and
        ' 179, so FromArgb never gets a value out of range.
        PictureBox2.BackColor = Color.FromArgb(CInt(c.R * 0.7), CInt(c.G * 0.7), CInt(c.B * 0.7))
        ' Integer division averages each channel with 255, so 200, 100, 50 gives light 227, 177,
        ' 152, and the light channels always lie between 127 and 255.
        PictureBox3.BackColor = Color.FromArgb((c.R + 255) \ 2, (c.G + 255) \ 2, (c.B + 255) \ 2)
    End Sub

    Private Shared Function Hex(c As Color) As String
        ' X2 gives two uppercase hex digits per channel and alpha is dropped, so 200, 100, 50
        ' becomes "#C86432".
        Return $"#{c.R:X2}{c.G:X2}{c.B:X2}"
    End Function

    ''' <summary>
    ''' Whatever the previews show is saved, even if no box was clicked, so opening and confirming
    ''' re-writes the loaded values unchanged.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Dim cfg = AppSettings.HelperInstance
        cfg.color_primary = Hex(PictureBox1.BackColor)
        cfg.color_dark = Hex(PictureBox2.BackColor)
        cfg.color_light = Hex(PictureBox3.BackColor)
        ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
        ' caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Each handler passes its own box's BackColor, so the palette colours live only in the
    ''' designer settings of the boxes.
    ''' </summary>
    Private Sub ColorBox1_Click(sender As Object, e As EventArgs)
        Preview(ColorBox1.BackColor)
    End Sub

    Private Sub ColorBox3_Click(sender As Object, e As EventArgs)
        Preview(ColorBox3.BackColor)
    End Sub

    Private Sub ColorBox2_Click(sender As Object, e As EventArgs)
        Preview(ColorBox2.BackColor)
    End Sub

    Private Sub ColorBox4_Click(sender As Object, e As EventArgs)
        Preview(ColorBox4.BackColor)
    End Sub

    Private Sub ColorBox5_Click(sender As Object, e As EventArgs)
        Preview(ColorBox5.BackColor)
    End Sub

    Private Sub ColorBox6_Click(sender As Object, e As EventArgs)
        Preview(ColorBox6.BackColor)
    End Sub

    Private Sub ColorBox12_Click(sender As Object, e As EventArgs)
        Preview(ColorBox12.BackColor)
    End Sub

    Private Sub ColorBox11_Click(sender As Object, e As EventArgs)
        Preview(ColorBox11.BackColor)
    End Sub

    Private Sub ColorBox10_Click(sender As Object, e As EventArgs)
        Preview(ColorBox10.BackColor)
    End Sub

    Private Sub ColorBox8_Click(sender As Object, e As EventArgs)
        Preview(ColorBox8.BackColor)
    End Sub

    Private Sub ColorBox9_Click(sender As Object, e As EventArgs)
        Preview(ColorBox9.BackColor)
    End Sub

    Private Sub ColorBox7_Click(sender As Object, e As EventArgs)
        Preview(ColorBox7.BackColor)
    End Sub

    Private Sub ColorBox13_Click(sender As Object, e As EventArgs)
        Preview(ColorBox13.BackColor)
    End Sub

    Private Sub ColorBox14_Click(sender As Object, e As EventArgs)
        Preview(ColorBox14.BackColor)
    End Sub

    Private Sub ColorBox21_Click(sender As Object, e As EventArgs)
        Preview(ColorBox21.BackColor)
    End Sub

    Private Sub ColorBox20_Click(sender As Object, e As EventArgs)
        Preview(ColorBox20.BackColor)
    End Sub

    Private Sub ColorBox19_Click(sender As Object, e As EventArgs)
        Preview(ColorBox19.BackColor)
    End Sub

    Private Sub ColorBox18_Click(sender As Object, e As EventArgs)
        Preview(ColorBox18.BackColor)
    End Sub

    Private Sub ColorBox16_Click(sender As Object, e As EventArgs)
        Preview(ColorBox16.BackColor)
    End Sub

    Private Sub ColorBox17_Click(sender As Object, e As EventArgs)
        Preview(ColorBox17.BackColor)
    End Sub

    ''' <summary>
    ''' A click only changes the three previews; nothing reaches AppSettings until Button1 is
    ''' clicked.
    ''' </summary>
    Private Sub ColorBox15_Click(sender As Object, e As EventArgs)
        Preview(ColorBox15.BackColor)
    End Sub

End Class
