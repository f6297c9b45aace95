Partial Public NotInheritable Class MainForm

    ''' <summary>Copies every field of the window into AppSettings.HelperInstance.</summary>
    Friend Sub CopyFieldsToConfig()
        Throw New NotImplementedException()
    End Sub

    ''' <summary>Copies AppSettings.HelperInstance back into the window's fields.</summary>
    Friend Sub CopyConfigToFields()
        Throw New NotImplementedException()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub ChangeIconBtn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub local_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub web_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub http_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub splash_custom_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub splash_default_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock1_TextChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock1_KeyPress(sender As Object, e As KeyPressEventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock1_Leave(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock2_TextChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock2_KeyPress(sender As Object, e As KeyPressEventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock2_Leave(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock3_TextChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock3_KeyPress(sender As Object, e As KeyPressEventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PkgBlock3_Leave(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub AboutTextBox_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub AboutTextBox_Leave(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub VersionNameText_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub err_page_custom_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub err_page_default_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pbarFromFilesBtn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pbarPicker_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub VersionCodeText_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub VersionCodeText_KeyPress(sender As Object, e As KeyPressEventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub duration_KeyPress(sender As Object, e As KeyPressEventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub crossOriginCheck_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub fileAccessCheck_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub httpsOnlyCheck_CheckedChanged(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pbarDefault_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pbarCustom_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
