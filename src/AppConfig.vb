''' <summary>
''' Holds a flat set of application settings as auto-implemented properties with no logic,
''' validation or defaults of its own, so each member starts at its type's default (False for
''' Boolean, Nothing for String and BitArray, 0 for Integer) until a caller assigns it. The class is
''' NotInheritable, so it cannot be subclassed.
''' </summary>
Public NotInheritable Class AppConfig

    Public Property web_type As Boolean

    Public Property app_title As String

    Public Property PrimaryPackage As String

    Public Property SecondaryPackage As String

    Public Property TertiaryPackage As String

    Public Property ver_name As String

    ''' <summary>
    ''' Typed as String like ver_name, so nothing here checks that it holds a number.
    ''' </summary>
    Public Property ver_code As String

    Public Property app_orientation As String

    ''' <summary>
    ''' Starts as Nothing, so reading Count or indexing it before a BitArray is assigned throws
    ''' NullReferenceException; the class sets no length on it.
    ''' </summary>
    Public Property permissions As BitArray

    Public Property about_text As String

    Public Property share_text As String

    Public Property exit_text As String

    Public Property cache_mode As String

    Public Property hide_wvua As Boolean

    Public Property hide_amua As Boolean

    Public Property desktop_mode As Boolean

    Public Property app_url As String

    ''' <summary>
    ''' Held as text rather than a number; nothing in this class converts or range-checks it.
    ''' </summary>
    Public Property splash_duration As String

    Public Property default_wheel As Boolean

    Public Property enable_banner As Boolean

    Public Property banner_ad_unit As String

    Public Property enable_inter As Boolean

    Public Property inter_ad_unit As String

    Public Property inter_per_time As Boolean

    ''' <summary>
    ''' Defaults to 0, and no range is enforced, so zero or negative values are accepted as set.
    ''' </summary>
    Public Property ad_interval As Integer

    Public Property show_inter_at_launch As Boolean

    Public Property display_npa As Boolean

    Public Property ask_allow As Boolean

    Public Property prevent_overlap As Boolean

    Public Property color_primary As String

    Public Property color_dark As String

    Public Property color_light As String

    Public Property about_in_nav As Boolean

    ''' <summary>
    ''' Stored as raw text; this class neither parses nor checks it.
    ''' </summary>
    Public Property json_nav_string As String

    Public Property support_zoom As Boolean

    Public Property zoom_buttons As Boolean

    Public Property side_scroll As Boolean

    Public Property text_selection As Boolean

    Public Property save_frmdata As Boolean

    Public Property full_screen As Boolean

    Public Property js_api As Boolean

    Public Property usesCleartextTraffic As Boolean

    Public Property allow_ext_url As Boolean

    Public Property cnf_exit As Boolean

    Public Property enable_gps_prompt As Boolean

    Public Property disallow_sshot As Boolean

    Public Property allow_file_access As Boolean

    Public Property allow_cross_origin As Boolean

    Public Property show_toolbar As Boolean

    Public Property live_title As Boolean

    Public Property home_button As Boolean

    Public Property pull_refresh As Boolean

    Public Property deep_linking As Boolean

    Public Property isdebug As Boolean

    Public Property keystore_pass As String

    Public Property keystore_alias As String

    Public Property keystore_alias_pass As String

    Public Property Checksum As String

    Public Property devid As String

    ''' <summary>
    ''' Like every String property here, it stays Nothing unless a caller assigns it.
    ''' </summary>
    Public Property encuri As String

End Class
