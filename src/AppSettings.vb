' Holds application-wide settings and state as module-level fields that any code in the assembly
' can read or assign without qualification. The module defines no methods, so it enforces no load
' order or validation, and each value stays as assigned until something reassigns it.
Imports System.Resources
Imports System.Security.Cryptography.X509Certificates

Friend Module AppSettings
    Public IsLoaded As Boolean
    Public IsSaved As Boolean
    ''' <summary>
    ''' Typed Object, these start as empty strings, while the other Object fields start as Nothing.
    ''' Any type can later be stored in them, and uses are late-bound.
    ''' </summary>
    Public LabelEmpty As Object = ""
    Public HeaderEmpty As Object = ""
    Public FooterEmpty As Object = ""
    Public DefaultCaption As Object
    Public TitleEmpty As Object = ""
    Public DefaultMessage As Object
    Public ConfigPath As String
    Public LogPath As String
    Public CachePath As String
    Public TempPath As String
    Public BackupPath As String
    Public ImportPath As String
    Public ExportPath As String
    Public ErrorPrefix As Object
    Public WarningPrefix As Object
    Public InfoPrefix As Object
    Public UseLegacyLayout As Object
    Public UseHighContrast As Object
    Public UseAnimations As Object
    Public UseShadows As Object
    Public MaxRetries As Integer
    Public ShowTooltips As Object
    Public ShowGrid As Object
    Public AllowResize As Object
    Public AllowDrag As Object
    Private CachedValue1 As String
    Private CachedValue2 As String
    ''' <summary>
    ''' Each collection is created once, when the module initializes, so every caller shares it.
    ''' Indexing is 1-based.
    ''' </summary>
    Public RecentItems As New Collection
    Public FavoriteItems As New Collection
    Public HistoryItems As New Collection
    Public AppDataFolder As String
    Public ImageSource As Object
    Public StringResources As ResourceManager
    Public SecureToken As Object
    Public SigningCertificate As X509Certificate2
    Public FlagBits As BitArray
    Public ServerHost As String
    Public ServerPort As String
    Public ApiKey As String
    Public ApiSecret As String
    Public HelperInstance As New AppConfig
End Module
