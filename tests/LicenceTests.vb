''' <summary>
''' Drives the licence features of the main window by answering its dialogs and message boxes ahead
''' of time. Activate fills the activation dialog, and AnswerMessage captures the message box that
''' follows into the shared Message field, which the tests then check. The tests cover a refused
''' activation, a blank key, a Pro-only check box that reverts without a token, the About and
''' Support icons, and a hover effect on the Pro image.
''' </summary>
Public Class LicenceTests
    Private Shared Message As String

    ''' <summary>Answers the next message box with button and keeps its text in Message.</summary>
    Private Shared Sub AnswerMessage(button As String)
        ' Message is cleared first, so a Nothing afterwards shows that no message box was
        ' answered.
        Message = Nothing
        WhenDialogOpens(
            Sub(box)
                Message = MessageText(box)
                ClickButton(box, button)
            End Sub)
    End Sub

    ''' <summary>Runs Activate now with the e-mail and key typed in, and returns the message that follows.</summary>
    Private Shared Function Activate(form As MainForm, email As String, key As String) As String
        WhenDialogOpens(
            Sub(d)
                ' The first two text boxes of the dialog, in control order, take the e-mail and
                ' then the key.
                Dim boxes = AllControls(d).OfType(Of TextBox)().ToList()
                boxes(0).Text = email
                boxes(1).Text = key
                ' This is queued inside the dialog callback, so it answers the message box that
                ' appears after the dialog's OK rather than the dialog itself.
                AnswerMessage("OK")
                ClickButton(d, "OK")
            End Sub)
        ' The dialog callback is registered above, before the handler that opens the dialog is
        ' raised, so it is waiting when the dialog shows.
        Raise(form, "ActivateNowToolStripMenuItem_Click")
        Return Message
    End Function

    <Fact>
    Public Sub Activation_RefusedByServerStaysUnlicensed()
        Dim form = OpenMainForm()
        Try
            Dim message = Activate(form, "user@example.org", "ABCD-1234")
            Assert.StartsWith("The licence server refused the activation", message)
            Assert.Null(AppSettings.SecureToken)
            Assert.False(form.IsLicensed())
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Activation_EmptyKeyRefusedWithoutRequest()
        Dim form = OpenMainForm()
        Try
            ' A key of one space counts as missing, so the form answers with its own prompt and no
            ' token is stored.
            Assert.Equal("Enter both the e-mail and the activation key.", Activate(form, "user@example.org", " "))
            Assert.Null(AppSettings.SecureToken)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ProControl_RevertsUnlessLicensed()
        Dim form = OpenMainForm()
        Try
            AnswerMessage("No")
            ' The box is ticked before the click handler runs, so the handler sees the user's new
            ' state and must untick it without a token.
            form.pullRefreshCheck.Checked = True
            Raise(form, "pullRefreshCheck_Click")
            Assert.Contains("needs the Pro version", Message)
            Assert.False(form.pullRefreshCheck.Checked)
            ' With a token present, the same click must leave the box ticked.
            AppSettings.SecureToken = "accepted in this test"
            form.pullRefreshCheck.Checked = True
            Raise(form, "pullRefreshCheck_Click")
            Assert.True(form.pullRefreshCheck.Checked)
        Finally
            AppSettings.SecureToken = Nothing
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HelpLinks_AboutShowsStateAndPagesReachBrowser()
        Dim log = Path.GetTempFileName()
        ' The log path is put in an environment variable before the form opens, and the test later
        ' reads the browser address from that file.
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        Dim form = OpenMainForm()
        Try
            AnswerMessage("OK")
            Raise(form, "IconBarAbout_Click")
            Assert.Contains("1.0.0", Message)
            Assert.Contains("not activated", Message)
            Raise(form, "IconBarSupport_Click")
            Dim waited = Diagnostics.Stopwatch.StartNew()
            ' Polls every 100 ms, for up to about 5 seconds, until something has been written to
            ' the log.
            While File.ReadAllText(log) = "" AndAlso waited.ElapsedMilliseconds < 5000
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal(Configuration.ConfigurationManager.AppSettings("SiteAddress") & "help" & vbLf, File.ReadAllText(log))
        Finally
            ' The variable and the temporary file are removed so that later tests do not write to
            ' the log.
            Environment.SetEnvironmentVariable("BROWSER_LOG", Nothing)
            File.Delete(log)
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ProBoxHover_KeepsWindowAndRestoresLook()
        Dim form = OpenMainForm()
        Try
            ' The handle is compared after each hover event, to show that the hover changes only
            ' the colour and never recreates the control's window.
            Dim handle = form.ProImageBox.Handle
            Dim normal = form.ProImageBox.BackColor
            Raise(form, "ProImageBox_MouseEnter")
            Assert.Equal(handle, form.ProImageBox.Handle)
            Assert.NotEqual(normal, form.ProImageBox.BackColor)
            Raise(form, "ProImageBox_MouseLeave")
            Assert.Equal(handle, form.ProImageBox.Handle)
            Assert.Equal(normal, form.ProImageBox.BackColor)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
