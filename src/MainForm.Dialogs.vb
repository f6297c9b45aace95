Partial Public NotInheritable Class MainForm

    Private Sub permissions_btn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub admob_config_btn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub admob_btn0_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub admob_btn1_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub NavConfigBtn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub confNavBtn0_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub confNavBtn1_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub ColorConfigBtn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
