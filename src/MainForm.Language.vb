Partial Public NotInheritable Class MainForm

    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SwitchLanguage("en", EnglishToolStripMenuItem)
    End Sub

    Private Sub SpanishToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SwitchLanguage("es", SpanishToolStripMenuItem)
    End Sub

    Private Sub ArabicToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SwitchLanguage("ar", ArabicToolStripMenuItem)
    End Sub

    Private Sub ItalianToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SwitchLanguage("it", ItalianToolStripMenuItem)
    End Sub

    Private Sub FrenchToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SwitchLanguage("fr", FrenchToolStripMenuItem)
    End Sub

    ''' <summary>Relabels the window in the named culture and checks only its menu item.</summary>
    Private Sub SwitchLanguage(cultureName As String, item As ToolStripMenuItem)
        ' The culture is set before LabelControls, so the new labels come from the chosen
        ' language.
        UiStrings.Culture = New Globalization.CultureInfo(cultureName)
        LabelControls()
        ' Each drop-down item is cast to ToolStripMenuItem, so the drop-down has to hold only menu
        ' items.
        For Each languageItem As ToolStripMenuItem In LanguageToolStripMenuItem.DropDownItems
            languageItem.Checked = languageItem Is item
        Next
    End Sub

End Class
