''' <summary>
''' Switches the main window's language through the Spanish and English menu items and checks that a
''' label and a menu caption are translated each time, and that only the chosen language item keeps
''' its check mark.
''' </summary>
Public Class LanguageTests
    <Fact>
    Public Sub Language_SwitchRelabelsWindowAndMovesCheck()
        Dim form = OpenMainForm()
        Try
            Raise(form, "SpanishToolStripMenuItem_Click")
            Assert.Equal("Título de la aplicación", form.Label2.Text)
            Assert.Equal("Archivo", form.FileToolStripMenuItem.Text)
            Assert.True(form.SpanishToolStripMenuItem.Checked)
            Assert.False(form.EnglishToolStripMenuItem.Checked)
            Raise(form, "EnglishToolStripMenuItem_Click")
            Assert.Equal("App title", form.Label2.Text)
            Assert.Equal("File", form.FileToolStripMenuItem.Text)
            Assert.True(form.EnglishToolStripMenuItem.Checked)
            Assert.False(form.SpanishToolStripMenuItem.Checked)
        Finally
            ' UiStrings.Culture is shared state, so it is cleared here to keep later tests in the
            ' default language.
            UiStrings.Culture = Nothing
            form.Dispose()
        End Try
    End Sub
End Class
