<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")>
Friend NotInheritable Class LocalizedText

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Sub New()
    End Sub

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager(StringTable.Decode(2044), GetType(LocalizedText).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend Shared ReadOnly Property about_dialog_text() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2103), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property about_us() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2138), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property activate_now() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2155), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property activation() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2180), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property activation_key() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2201), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property admob_monetization() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2230), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property allow_extrernal_urls() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2267), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_exit_mode() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2308), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_exit_text() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2335), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_launch_page() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2362), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_orientation() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2393), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_share_text() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2424), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_sign_warning() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2453), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_title_bar() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2486), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property application_title() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2513), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property auto_rotate() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2548), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property blank() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2571), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property bottom_left() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2582), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property bottom_right() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2605), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property browse() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2630), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property build_mode() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2643), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property buy_premium() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2664), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property cache_mode() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2687), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property center() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2708), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property change() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2721), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property change_icon() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2734), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property check_for_updates() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2757), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property choose_folder() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2792), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property community_forums() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2819), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property configure() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2852), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property confirm_on_exit() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2871), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property custom() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2902), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property custom_error_page() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2915), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property customize_app_permissions() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(2950), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property debug() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3001), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property [Default]() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3012), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property default_cache() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3029), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property disable() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3056), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property double_press_back() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3071), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property duration() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3106), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property enable() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3123), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property enable_flash() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3136), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property enable_gps_support() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3161), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property expiry_date() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3198), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property extras_title() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3221), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property from_file() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3246), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property full_screen() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3265), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property help_and_support() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3288), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property highly_cached() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3321), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property keystore_and_signing() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3348), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property landscape() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3389), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property license_info() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3408), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property licensed_to() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3433), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property local_html_website() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3456), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property location() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3493), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property long_clickable() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3510), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_exit() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3539), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_file() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3558), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_new() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3577), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_open() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3594), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_save() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3613), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property no_cache() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3632), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property output_directory() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3649), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property overview_mode() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3682), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property package_name() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3709), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property portrait() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3734), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property progress_wheel() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3751), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property project_metadata() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3780), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property push_notifications_title() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3813), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property registered_email() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3862), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property release() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3895), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property reset_license_data() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3910), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property save_form_data() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3947), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property side_scrollbars() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(3976), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property splash_preview_title() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4007), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property splash_screen() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4048), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property support_center() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4075), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property support_zoom() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4104), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property text_selection() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4129), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property top_left() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4158), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property top_right() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4175), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Url() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4194), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property use_wideview() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4201), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property version_code() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4226), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property version_name() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4251), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property web_url() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4276), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property web2apk_tagline() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4291), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property web2apk_title() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4322), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property website_type_to_convert() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4349), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property when_last_page_closes() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4396), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property write_to_us() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4439), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property your_software_is_already_activated() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4462), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property zoom_buttons() As String
        Get
            Return ResourceManager.GetString(StringTable.Decode(4531), resourceCulture)
        End Get
    End Property
End Class
