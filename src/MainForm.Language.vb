Partial Public NotInheritable Class MainForm

    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub SpanishToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub ArabicToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub ItalianToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub FrenchToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
