Partial Public NotInheritable Class MainForm

    Private Sub GenApkBtn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub BuildAPKToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub GenAabBtn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub DebugToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub ReleaseToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub SigningKeystoreToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub CheckJavaVersionToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
