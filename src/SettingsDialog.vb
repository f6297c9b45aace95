''' <summary>
''' A small modal form of captioned fields with OK and Cancel, built in code. Callers add their
''' fields, show it, and read the returned controls back when it closes with OK.
''' </summary>
Friend NotInheritable Class SettingsDialog
    Inherits Form

    ''' <summary>
    ''' Two-column grid: AddRow puts a caption label in the first cell and the field in the second,
    ''' so each call fills exactly one row, and AutoSize lets the grid grow with its rows.
    ''' </summary>
    Private ReadOnly Table As New TableLayoutPanel With {.ColumnCount = 2, .AutoSize = True, .Dock = DockStyle.Fill, .Padding = New Padding(8)}
    ''' <summary>
    ''' With a right-to-left flow, the first control added sits at the far right.
    ''' </summary>
    Private ReadOnly Buttons As New FlowLayoutPanel With {.FlowDirection = FlowDirection.RightToLeft, .AutoSize = True, .Dock = DockStyle.Bottom}

    Public Sub New(title As String)
        Me.Text = title
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.AutoSize = True
        Me.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Dim okButton As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
        Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
        ' Cancel is added first, so the right-to-left flow puts it at the right edge with OK to
        ' its left.
        Buttons.Controls.AddRange(New Control() {cancel, okButton})
        ' Enter now clicks OK and Escape clicks Cancel; either button's DialogResult ends a
        ' ShowDialog call with that result.
        Me.AcceptButton = okButton
        Me.CancelButton = cancel
        ' The fill-docked table is added before the bottom-docked buttons, so the buttons take the
        ' bottom edge and the table fills what is left.
        Me.Controls.Add(Table)
        Me.Controls.Add(Buttons)
    End Sub

    Private Sub AddRow(caption As String, field As Control)
        ' The left anchor keeps each caption against the left edge of its cell.
        Table.Controls.Add(New Label With {.Text = caption, .AutoSize = True, .Anchor = AnchorStyles.Left})
        Table.Controls.Add(field)
    End Sub

    Friend Function AddText(caption As String, value As String, Optional password As Boolean = False, Optional multiline As Boolean = False) As TextBox
        Dim box As New TextBox With {.Text = value, .Width = 260, .UseSystemPasswordChar = password, .Multiline = multiline}
        If multiline Then
            box.Height = 120
            box.ScrollBars = ScrollBars.Vertical
        End If
        AddRow(caption, box)
        Return box
    End Function

    Friend Function AddCheck(caption As String, value As Boolean) As CheckBox
        Dim box As New CheckBox With {.Text = caption, .Checked = value, .AutoSize = True}
        ' The check box shows its own caption, so the label cell stays blank and the box lines up
        ' in the field column.
        AddRow("", box)
        Return box
    End Function

    Friend Function AddFile(caption As String, value As String, filter As String) As TextBox
        ' The path box is an ordinary AddText row, and the browse button then takes a row of its
        ' own with a blank caption.
        Dim box = AddText(caption, value)
        Dim browse As New Button With {.Text = "...", .Width = 30}
        AddHandler browse.Click,
            Sub()
                ' The file dialog opens on the box's current text, and only an OK choice
                ' overwrites it. The lambda captures this box, so each browse button writes only
                ' to its own field.
                Using dialog As New OpenFileDialog With {.Filter = filter, .FileName = box.Text}
                    If dialog.ShowDialog(Me) = DialogResult.OK Then box.Text = dialog.FileName
                End Using
            End Sub
        AddRow("", browse)
        Return box
    End Function
End Class
