' Stand-in for the licence server, for runs and tests on this machine. It listens on the
' ServerHost and ServerPort of src/App.config and refuses every activation it is sent.
Module LicenceServer
    Sub Main()
        Dim settings = Configuration.ConfigurationManager.AppSettings
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add("http://" & settings("ServerHost") & ":" & settings("ServerPort") & "/")
        listener.Start()
        Do
            Dim context = listener.GetContext()
            Dim answer = Text.Encoding.UTF8.GetBytes("refused No licence is held for this e-mail and activation key.")
            context.Response.OutputStream.Write(answer, 0, answer.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
