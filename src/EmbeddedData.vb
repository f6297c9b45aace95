Friend NotInheritable Class EmbeddedData
    Friend Shared ReadOnly EmbeddedBytes As Byte()

    Friend ReadOnly DataSize As Int32

    ''' <summary>
    ''' Runs once, before EmbeddedBytes is first read, so every instance shares one loaded
    ''' array.
    ''' </summary>
    Shared Sub New()
        If EmbeddedBytes Is Nothing Then
            Dim resourceName As String = "V2Vic2l0ZSAyIEFQSyBCdWlsZGVyIFBybyB2NS4wJQ=="

            Dim nameBytes As [Byte]() = System.Convert.FromBase64String(resourceName)

            resourceName = System.Text.Encoding.UTF8.GetString(nameBytes, 0, nameBytes.Length)

            Dim executingAssembly = System.Reflection.Assembly.GetExecutingAssembly()

            Dim resourceStream As System.IO.Stream = executingAssembly.GetManifestResourceStream(resourceName)

            ' GetManifestResourceStream returns Nothing when no embedded resource has this
            ' name, so ReadData may receive Nothing.
            EmbeddedBytes = ResourceDefaults.ReadData(97L, resourceStream)
        End If
    End Sub

    Public Sub New()
    End Sub
End Class
