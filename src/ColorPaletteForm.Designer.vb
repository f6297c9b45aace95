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
