''' <summary>
''' Look-ups behind the hidden string tables. The tables themselves are not shipped, so the
''' decoder refuses every index; ResourceDefaults does the plain work that its caller names.
''' </summary>
Friend NotInheritable Class StringTable
    Friend Shared Function Decode(index As Integer) As String
        Throw New NotSupportedException("String table entry " & index & " is not available.")
    End Function
End Class

Friend NotInheritable Class ResourceDefaults
    ''' <summary>Returns the stream's bytes as they are, or an empty array for Nothing.</summary>
    Friend Shared Function ReadData(key As Long, stream As Stream) As Byte()
        If stream Is Nothing Then Return New Byte() {}
        Using buffer As New MemoryStream()
            stream.CopyTo(buffer)
            Return buffer.ToArray()
        End Using
    End Function
End Class
