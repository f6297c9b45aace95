<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ColorPaletteForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ColorBox1 = New System.Windows.Forms.PictureBox()
        Me.ColorBox2 = New System.Windows.Forms.PictureBox()
        Me.ColorBox3 = New System.Windows.Forms.PictureBox()
        Me.ColorBox4 = New System.Windows.Forms.PictureBox()
        Me.ColorBox5 = New System.Windows.Forms.PictureBox()
        Me.ColorBox6 = New System.Windows.Forms.PictureBox()
        Me.ColorBox7 = New System.Windows.Forms.PictureBox()
        Me.ColorBox8 = New System.Windows.Forms.PictureBox()
        Me.ColorBox9 = New System.Windows.Forms.PictureBox()
        Me.ColorBox10 = New System.Windows.Forms.PictureBox()
        Me.ColorBox11 = New System.Windows.Forms.PictureBox()
        Me.ColorBox12 = New System.Windows.Forms.PictureBox()
        Me.ColorBox13 = New System.Windows.Forms.PictureBox()
        Me.ColorBox14 = New System.Windows.Forms.PictureBox()
        Me.ColorBox15 = New System.Windows.Forms.PictureBox()
        Me.ColorBox16 = New System.Windows.Forms.PictureBox()
        Me.ColorBox17 = New System.Windows.Forms.PictureBox()
        Me.ColorBox18 = New System.Windows.Forms.PictureBox()
        Me.ColorBox19 = New System.Windows.Forms.PictureBox()
        Me.ColorBox20 = New System.Windows.Forms.PictureBox()
        Me.ColorBox21 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.ColorBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.ColorBox1.Location = New System.Drawing.Point(12, 40)
        Me.ColorBox1.Name = "ColorBox1"
        Me.ColorBox1.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox1.BackColor = System.Drawing.Color.FromArgb(244, 67, 54)
        Me.ColorBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox2.Location = New System.Drawing.Point(58, 40)
        Me.ColorBox2.Name = "ColorBox2"
        Me.ColorBox2.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox2.BackColor = System.Drawing.Color.FromArgb(233, 30, 99)
        Me.ColorBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox3.Location = New System.Drawing.Point(104, 40)
        Me.ColorBox3.Name = "ColorBox3"
        Me.ColorBox3.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox3.BackColor = System.Drawing.Color.FromArgb(156, 39, 176)
        Me.ColorBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox4.Location = New System.Drawing.Point(150, 40)
        Me.ColorBox4.Name = "ColorBox4"
        Me.ColorBox4.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox4.BackColor = System.Drawing.Color.FromArgb(103, 58, 183)
        Me.ColorBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox5.Location = New System.Drawing.Point(196, 40)
        Me.ColorBox5.Name = "ColorBox5"
        Me.ColorBox5.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox5.BackColor = System.Drawing.Color.FromArgb(63, 81, 181)
        Me.ColorBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox6.Location = New System.Drawing.Point(242, 40)
        Me.ColorBox6.Name = "ColorBox6"
        Me.ColorBox6.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox6.BackColor = System.Drawing.Color.FromArgb(33, 150, 243)
        Me.ColorBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox7.Location = New System.Drawing.Point(288, 40)
        Me.ColorBox7.Name = "ColorBox7"
        Me.ColorBox7.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox7.BackColor = System.Drawing.Color.FromArgb(3, 169, 244)
        Me.ColorBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox8.Location = New System.Drawing.Point(12, 86)
        Me.ColorBox8.Name = "ColorBox8"
        Me.ColorBox8.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox8.BackColor = System.Drawing.Color.FromArgb(0, 188, 212)
        Me.ColorBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox9.Location = New System.Drawing.Point(58, 86)
        Me.ColorBox9.Name = "ColorBox9"
        Me.ColorBox9.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox9.BackColor = System.Drawing.Color.FromArgb(0, 150, 136)
        Me.ColorBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox10.Location = New System.Drawing.Point(104, 86)
        Me.ColorBox10.Name = "ColorBox10"
        Me.ColorBox10.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox10.BackColor = System.Drawing.Color.FromArgb(76, 175, 80)
        Me.ColorBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox11.Location = New System.Drawing.Point(150, 86)
        Me.ColorBox11.Name = "ColorBox11"
        Me.ColorBox11.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox11.BackColor = System.Drawing.Color.FromArgb(139, 195, 74)
        Me.ColorBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox12.Location = New System.Drawing.Point(196, 86)
        Me.ColorBox12.Name = "ColorBox12"
        Me.ColorBox12.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox12.BackColor = System.Drawing.Color.FromArgb(205, 220, 57)
        Me.ColorBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox13.Location = New System.Drawing.Point(242, 86)
        Me.ColorBox13.Name = "ColorBox13"
        Me.ColorBox13.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox13.BackColor = System.Drawing.Color.FromArgb(255, 235, 59)
        Me.ColorBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox14.Location = New System.Drawing.Point(288, 86)
        Me.ColorBox14.Name = "ColorBox14"
        Me.ColorBox14.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox14.BackColor = System.Drawing.Color.FromArgb(255, 193, 7)
        Me.ColorBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox15.Location = New System.Drawing.Point(12, 132)
        Me.ColorBox15.Name = "ColorBox15"
        Me.ColorBox15.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox15.BackColor = System.Drawing.Color.FromArgb(255, 152, 0)
        Me.ColorBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox16.Location = New System.Drawing.Point(58, 132)
        Me.ColorBox16.Name = "ColorBox16"
        Me.ColorBox16.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox16.BackColor = System.Drawing.Color.FromArgb(255, 87, 34)
        Me.ColorBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox17.Location = New System.Drawing.Point(104, 132)
        Me.ColorBox17.Name = "ColorBox17"
        Me.ColorBox17.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox17.BackColor = System.Drawing.Color.FromArgb(121, 85, 72)
        Me.ColorBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox18.Location = New System.Drawing.Point(150, 132)
        Me.ColorBox18.Name = "ColorBox18"
        Me.ColorBox18.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox18.BackColor = System.Drawing.Color.FromArgb(158, 158, 158)
        Me.ColorBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox19.Location = New System.Drawing.Point(196, 132)
        Me.ColorBox19.Name = "ColorBox19"
        Me.ColorBox19.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox19.BackColor = System.Drawing.Color.FromArgb(96, 125, 139)
        Me.ColorBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox20.Location = New System.Drawing.Point(242, 132)
        Me.ColorBox20.Name = "ColorBox20"
        Me.ColorBox20.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox20.BackColor = System.Drawing.Color.FromArgb(33, 33, 33)
        Me.ColorBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorBox21.Location = New System.Drawing.Point(288, 132)
        Me.ColorBox21.Name = "ColorBox21"
        Me.ColorBox21.Size = New System.Drawing.Size(40, 40)
        Me.ColorBox21.BackColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ColorBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Pick the primary colour"
        Me.PictureBox1.Location = New System.Drawing.Point(12, 190)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 245)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "Primary"
        Me.PictureBox2.Location = New System.Drawing.Point(122, 190)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(122, 245)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Text = "Dark"
        Me.PictureBox3.Location = New System.Drawing.Point(232, 190)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(232, 245)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Text = "Light"
        Me.Button1.Location = New System.Drawing.Point(150, 275)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 26)
        Me.Button1.Text = "OK"
        Me.Button2.Location = New System.Drawing.Point(245, 275)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 26)
        Me.Button2.Text = "Cancel"
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 312)
        Me.Name = "ColorPaletteForm"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ColorBox1, Me.ColorBox2, Me.ColorBox3, Me.ColorBox4, Me.ColorBox5, Me.ColorBox6, Me.ColorBox7, Me.ColorBox8, Me.ColorBox9, Me.ColorBox10, Me.ColorBox11, Me.ColorBox12, Me.ColorBox13, Me.ColorBox14, Me.ColorBox15, Me.ColorBox16, Me.ColorBox17, Me.ColorBox18, Me.ColorBox19, Me.ColorBox20, Me.ColorBox21, Me.Label1, Me.PictureBox1, Me.LinkLabel1, Me.PictureBox2, Me.LinkLabel2, Me.PictureBox3, Me.LinkLabel3, Me.Button1, Me.Button2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Colour palette"
        CType(Me.ColorBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents ColorBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorBox15 As System.Windows.Forms.PictureBox
End Class
