'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend NotInheritable Class UiStrings

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("App.MK_Resources", GetType(UiStrings).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property

    Friend Shared ReadOnly Property about_dialog_text() As String
        Get
            Return ResourceManager.GetString("about_dialog_text", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property about_us() As String
        Get
            Return ResourceManager.GetString("about_us", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property activate_now() As String
        Get
            Return ResourceManager.GetString("activate_now", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property activation() As String
        Get
            Return ResourceManager.GetString("activation", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property activation_key() As String
        Get
            Return ResourceManager.GetString("activation_key", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property admob_monetization() As String
        Get
            Return ResourceManager.GetString("admob_monetization", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property allow_extrernal_urls() As String
        Get
            Return ResourceManager.GetString("allow_extrernal_urls", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_exit_mode() As String
        Get
            Return ResourceManager.GetString("app_exit_mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_exit_text() As String
        Get
            Return ResourceManager.GetString("app_exit_text", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_launch_page() As String
        Get
            Return ResourceManager.GetString("app_launch_page", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_orientation() As String
        Get
            Return ResourceManager.GetString("app_orientation", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_share_text() As String
        Get
            Return ResourceManager.GetString("app_share_text", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_sign_warning() As String
        Get
            Return ResourceManager.GetString("app_sign_warning", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property app_title_bar() As String
        Get
            Return ResourceManager.GetString("app_title_bar", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property application_title() As String
        Get
            Return ResourceManager.GetString("application_title", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property auto_rotate() As String
        Get
            Return ResourceManager.GetString("auto_rotate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property blank() As String
        Get
            Return ResourceManager.GetString("blank", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property bottom_left() As String
        Get
            Return ResourceManager.GetString("bottom_left", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property bottom_right() As String
        Get
            Return ResourceManager.GetString("bottom_right", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property browse() As String
        Get
            Return ResourceManager.GetString("browse", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property build_mode() As String
        Get
            Return ResourceManager.GetString("build_mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property buy_premium() As String
        Get
            Return ResourceManager.GetString("buy_premium", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property cache_mode() As String
        Get
            Return ResourceManager.GetString("cache_mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property center() As String
        Get
            Return ResourceManager.GetString("center", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property change() As String
        Get
            Return ResourceManager.GetString("change", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property change_icon() As String
        Get
            Return ResourceManager.GetString("change_icon", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property check_for_updates() As String
        Get
            Return ResourceManager.GetString("check_for_updates", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property choose_folder() As String
        Get
            Return ResourceManager.GetString("choose_folder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property community_forums() As String
        Get
            Return ResourceManager.GetString("community_forums", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property configure() As String
        Get
            Return ResourceManager.GetString("configure", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property confirm_on_exit() As String
        Get
            Return ResourceManager.GetString("confirm_on_exit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property custom() As String
        Get
            Return ResourceManager.GetString("custom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property custom_error_page() As String
        Get
            Return ResourceManager.GetString("custom_error_page", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property customize_app_permissions() As String
        Get
            Return ResourceManager.GetString("customize_app_permissions", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property debug() As String
        Get
            Return ResourceManager.GetString("debug", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property default_() As String
        Get
            Return ResourceManager.GetString("default", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property default_cache() As String
        Get
            Return ResourceManager.GetString("default_cache", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property disable() As String
        Get
            Return ResourceManager.GetString("disable", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property double_press_back() As String
        Get
            Return ResourceManager.GetString("double_press_back", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property duration() As String
        Get
            Return ResourceManager.GetString("duration", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property enable() As String
        Get
            Return ResourceManager.GetString("enable", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property enable_flash() As String
        Get
            Return ResourceManager.GetString("enable_flash", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property enable_gps_support() As String
        Get
            Return ResourceManager.GetString("enable_gps_support", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property expiry_date() As String
        Get
            Return ResourceManager.GetString("expiry_date", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property extras_title() As String
        Get
            Return ResourceManager.GetString("extras_title", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property from_file() As String
        Get
            Return ResourceManager.GetString("from_file", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property full_screen() As String
        Get
            Return ResourceManager.GetString("full_screen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property help_and_support() As String
        Get
            Return ResourceManager.GetString("help_and_support", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property highly_cached() As String
        Get
            Return ResourceManager.GetString("highly_cached", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property keystore_and_signing() As String
        Get
            Return ResourceManager.GetString("keystore_and_signing", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property landscape() As String
        Get
            Return ResourceManager.GetString("landscape", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property license_info() As String
        Get
            Return ResourceManager.GetString("license_info", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property licensed_to() As String
        Get
            Return ResourceManager.GetString("licensed_to", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property local_html_website() As String
        Get
            Return ResourceManager.GetString("local_html_website", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property location() As String
        Get
            Return ResourceManager.GetString("location", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property long_clickable() As String
        Get
            Return ResourceManager.GetString("long_clickable", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_exit() As String
        Get
            Return ResourceManager.GetString("menu_exit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_file() As String
        Get
            Return ResourceManager.GetString("menu_file", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_new() As String
        Get
            Return ResourceManager.GetString("menu_new", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_open() As String
        Get
            Return ResourceManager.GetString("menu_open", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property menu_save() As String
        Get
            Return ResourceManager.GetString("menu_save", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property no_cache() As String
        Get
            Return ResourceManager.GetString("no_cache", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property output_directory() As String
        Get
            Return ResourceManager.GetString("output_directory", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property overview_mode() As String
        Get
            Return ResourceManager.GetString("overview_mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property package_name() As String
        Get
            Return ResourceManager.GetString("package_name", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property portrait() As String
        Get
            Return ResourceManager.GetString("portrait", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property progress_wheel() As String
        Get
            Return ResourceManager.GetString("progress_wheel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property project_metadata() As String
        Get
            Return ResourceManager.GetString("project_metadata", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property push_notifications_title() As String
        Get
            Return ResourceManager.GetString("push_notifications_title", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property registered_email() As String
        Get
            Return ResourceManager.GetString("registered_email", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property release() As String
        Get
            Return ResourceManager.GetString("release", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property reset_license_data() As String
        Get
            Return ResourceManager.GetString("reset_license_data", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property save_form_data() As String
        Get
            Return ResourceManager.GetString("save_form_data", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property side_scrollbars() As String
        Get
            Return ResourceManager.GetString("side_scrollbars", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property splash_preview_title() As String
        Get
            Return ResourceManager.GetString("splash_preview_title", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property splash_screen() As String
        Get
            Return ResourceManager.GetString("splash_screen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property support_center() As String
        Get
            Return ResourceManager.GetString("support_center", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property support_zoom() As String
        Get
            Return ResourceManager.GetString("support_zoom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property text_selection() As String
        Get
            Return ResourceManager.GetString("text_selection", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property top_left() As String
        Get
            Return ResourceManager.GetString("top_left", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property top_right() As String
        Get
            Return ResourceManager.GetString("top_right", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property url_w() As String
        Get
            Return ResourceManager.GetString("url", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property use_wideview() As String
        Get
            Return ResourceManager.GetString("use_wideview", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property version_code() As String
        Get
            Return ResourceManager.GetString("version_code", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property version_name() As String
        Get
            Return ResourceManager.GetString("version_name", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property web_url() As String
        Get
            Return ResourceManager.GetString("web_url", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property web2apk_tagline() As String
        Get
            Return ResourceManager.GetString("web2apk_tagline", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property web2apk_title() As String
        Get
            Return ResourceManager.GetString("web2apk_title", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property website_type_to_convert() As String
        Get
            Return ResourceManager.GetString("website_type_to_convert", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property when_last_page_closes() As String
        Get
            Return ResourceManager.GetString("when_last_page_closes", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property write_to_us() As String
        Get
            Return ResourceManager.GetString("write_to_us", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property your_software_is_already_activated() As String
        Get
            Return ResourceManager.GetString("your_software_is_already_activated", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property zoom_buttons() As String
        Get
            Return ResourceManager.GetString("zoom_buttons", resourceCulture)
        End Get
    End Property
End Class
