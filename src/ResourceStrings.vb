''' <summary>
''' Holds shared folder and text settings as module-level strings. Each starts as Nothing until
''' assigned, and the module defines no logic.
''' </summary>
Friend Module ResourceStrings
    Public OutputFolder As String
    Public InputFolder As String
    Public ArchiveFolder As String
    Public ReportFolder As String
    Public TempFolder As String
    Public Signature As String
    Public Header As String
    Public Footer As String
    Public Separator As String
    Public Suffix As String
    Private StoredText1 As String
    Private StoredText2 As String
End Module
