Partial Public NotInheritable Class MainForm

    ''' <summary>Licensed only when the licence server accepted an activation in this run.</summary>
    Friend Function IsLicensed() As Boolean
        Return AppSettings.SecureToken IsNot Nothing
    End Function

    ''' <summary>Says that the feature needs Pro and offers the purchase page.</summary>
    Friend Sub ShowProPrompt()
        Throw New NotImplementedException()
    End Sub

    Private Sub ProImageBox_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub ProImageBox_MouseEnter(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub ProImageBox_MouseLeave(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub GooglePlayLogo_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub BuyProToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub ActivateNowToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub OnlineHelpToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub WriteToUsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub OnlineFAQsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub CommunityForumsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pushproicon_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pushconfbtn_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub DocumentationToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub IconBarUpdate_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub IconBarAbout_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub IconBarSupport_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub Icon_Bar_Community_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub IconBarDocumentation_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pullRefreshCheck_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pushbtn0_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub pushbtn1_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub colorproicon_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub deepLinkingCheck_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
