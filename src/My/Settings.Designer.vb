Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property str_db_path() As String
            Get
                Return CType(Me("str_db_path"), String)
            End Get
            Set(ByVal value As String)
                Me("str_db_path") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property default_bank() As String
            Get
                Return CType(Me("default_bank"), String)
            End Get
            Set(ByVal value As String)
                Me("default_bank") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("3")> _
        Public Property splashscreen_timeout() As Integer
            Get
                Return CType(Me("splashscreen_timeout"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("splashscreen_timeout") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property product_key() As String
            Get
                Return CType(Me("product_key"), String)
            End Get
            Set(ByVal value As String)
                Me("product_key") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property edit_db_location() As String
            Get
                Return CType(Me("edit_db_location"), String)
            End Get
            Set(ByVal value As String)
                Me("edit_db_location") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property mnt_ltr() As String
            Get
                Return CType(Me("mnt_ltr"), String)
            End Get
            Set(ByVal value As String)
                Me("mnt_ltr") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property printer_default() As String
            Get
                Return CType(Me("printer_default"), String)
            End Get
            Set(ByVal value As String)
                Me("printer_default") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property agency_list() As String
            Get
                Return CType(Me("agency_list"), String)
            End Get
            Set(ByVal value As String)
                Me("agency_list") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property default_agency() As String
            Get
                Return CType(Me("default_agency"), String)
            End Get
            Set(ByVal value As String)
                Me("default_agency") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property slip_check_number() As Integer
            Get
                Return CType(Me("slip_check_number"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slip_check_number") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property infos_soc() As String
            Get
                Return CType(Me("infos_soc"), String)
            End Get
            Set(ByVal value As String)
                Me("infos_soc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property str_security() As Integer
            Get
                Return CType(Me("str_security"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("str_security") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property str_init_sec() As String
            Get
                Return CType(Me("str_init_sec"), String)
            End Get
            Set(ByVal value As String)
                Me("str_init_sec") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property default_company() As String
            Get
                Return CType(Me("default_company"), String)
            End Get
            Set(ByVal value As String)
                Me("default_company") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property str_startup_path() As String
            Get
                Return CType(Me("str_startup_path"), String)
            End Get
            Set(ByVal value As String)
                Me("str_startup_path") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property auto_update() As String
            Get
                Return CType(Me("auto_update"), String)
            End Get
            Set(ByVal value As String)
                Me("auto_update") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("www.bing.com")> _
        Public Property update_ping_host() As String
            Get
                Return CType(Me("update_ping_host"), String)
            End Get
            Set(ByVal value As String)
                Me("update_ping_host") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("https://downloads.example/Check%20Updates/Check_Updates_SlipChecks.LOG")> _
        Public Property update_log_url() As String
            Get
                Return CType(Me("update_log_url"), String)
            End Get
            Set(ByVal value As String)
                Me("update_log_url") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("https://updates.example/SlipChecks/UPDATE-SLIPCHECKS.rar")> _
        Public Property update_file_url() As String
            Get
                Return CType(Me("update_file_url"), String)
            End Get
            Set(ByVal value As String)
                Me("update_file_url") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.SlipChecks.My.MySettings
            Get
                Return Global.SlipChecks.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
