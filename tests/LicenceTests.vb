Public Class LicenceTests
    ''' <summary>The text of a message box as Mono's MessageBox form holds it.</summary>
    Private Shared Function MessageText(box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
    End Function

    ''' <summary>Runs Activate now with the e-mail and key typed in, and returns the message that follows.</summary>
    Private Shared Function Activate(form As MainForm, email As String, key As String) As String
        Dim message As String = Nothing
        WhenDialogOpens(
            Sub(d)
                Dim boxes = AllControls(d).OfType(Of TextBox)().ToList()
                boxes(0).Text = email
                boxes(1).Text = key
                WhenDialogOpens(
                    Sub(box)
                        message = MessageText(box)
                        ClickButton(box, "OK")
                    End Sub)
                ClickButton(d, "OK")
            End Sub)
        Raise(form, "ActivateNowToolStripMenuItem_Click")
        Return message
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
            Dim prompt As String = Nothing
            WhenDialogOpens(
                Sub(d)
                    prompt = MessageText(d)
                    ClickButton(d, "No")
                End Sub)
            form.pullRefreshCheck.Checked = True
            Raise(form, "pullRefreshCheck_Click")
            Assert.Contains("needs the Pro version", prompt)
            Assert.False(form.pullRefreshCheck.Checked)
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
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        Dim form = OpenMainForm()
        Try
            Dim about As String = Nothing
            WhenDialogOpens(
                Sub(d)
                    about = MessageText(d)
                    ClickButton(d, "OK")
                End Sub)
            Raise(form, "IconBarAbout_Click")
            Assert.Contains("1.0.0", about)
            Assert.Contains("not activated", about)
            Raise(form, "IconBarSupport_Click")
            Dim waited = Diagnostics.Stopwatch.StartNew()
            While File.ReadAllText(log) = "" AndAlso waited.ElapsedMilliseconds < 5000
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal(Configuration.ConfigurationManager.AppSettings("SiteAddress") & "help" & vbLf, File.ReadAllText(log))
        Finally
            Environment.SetEnvironmentVariable("BROWSER_LOG", Nothing)
            File.Delete(log)
            form.Dispose()
        End Try
    End Sub
End Class
