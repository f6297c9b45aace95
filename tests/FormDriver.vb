''' <summary>
''' Drives the program's forms as a user would: shows MainForm, runs a handler that the
''' constructor attached, and answers a modal dialog from a timer on the same thread.
''' </summary>
Friend Module FormDriver
    Friend Function OpenMainForm() As MainForm
        Dim form As New MainForm()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Sub Raise(target As Object, handler As String, Optional e As EventArgs = Nothing)
        Dim method = target.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
        Try
            method.Invoke(target, New Object() {target, If(e, EventArgs.Empty)})
        Catch ex As Reflection.TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    ''' <summary>
    ''' Runs answer on the first form that opens over the ones open now, then stops. The answer
    ''' sees that form; ClickButton answers a message box.
    ''' </summary>
    Friend Sub WhenDialogOpens(answer As Action(Of Form))
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso f.Visible)
                If dialog Is Nothing Then Return
                timer.Stop()
                timer.Dispose()
                answer(dialog)
            End Sub
        timer.Start()
    End Sub

    Friend Sub ClickButton(dialog As Form, text As String)
        Dim button = AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text)
        button.PerformClick()
    End Sub

    ''' <summary>A message box's text, as Mono's MessageBox form holds it.</summary>
    Friend Function MessageText(box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
    End Function

    Friend Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function
End Module
