''' <summary>
''' Look-ups behind the hidden string tables. The tables themselves are not shipped, so the
''' decoders refuse every index; ResourceDefaults and the call proxies do the plain work that
''' their callers name.
''' </summary>
Friend NotInheritable Class StringTable
    Friend Shared Function Decode(index As Integer) As String
        Throw New NotSupportedException("String table entry " & index & " is not available.")
    End Function
End Class

Friend NotInheritable Class w
    Friend Shared Function bkd(index As Integer) As String
        Return StringTable.Decode(index)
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

Friend NotInheritable Class SingletonHolder190
    Friend Shared Function gaw() As Resources.ResourceManager
        Return LocalizedText.ResourceManager
    End Function
End Class

Friend NotInheritable Class SingletonHolder253
    Friend Shared Function ghb(type As Type) As Reflection.Assembly
        Return type.Assembly
    End Function
End Class

Friend NotInheritable Class SingletonHolder256
    Friend Shared Function ghh(baseName As String, assembly As Reflection.Assembly) As Resources.ResourceManager
        Return New Resources.ResourceManager(baseName, assembly)
    End Function
End Class

Friend NotInheritable Class SingletonHolder269
    Friend Shared Function gih(first As Object, second As Object) As Boolean
        Return Object.ReferenceEquals(first, second)
    End Function
End Class

Friend NotInheritable Class SingletonHolder271
    Friend Shared Function gil(manager As Resources.ResourceManager, name As String, culture As Globalization.CultureInfo) As String
        Return manager.GetString(name, culture)
    End Function
End Class

Friend NotInheritable Class SingletonHolder273
    Friend Shared Function gip(handle As RuntimeTypeHandle) As Type
        Return Type.GetTypeFromHandle(handle)
    End Function
End Class

Friend NotInheritable Class ais
    Friend Shared Function fat() As RuntimeTypeHandle
        Return GetType(LocalizedText).TypeHandle
    End Function
End Class

Friend NotInheritable Class alk
    Friend Shared ReadOnly ffs As Object = Nothing
End Class
