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
         Global.System.Configuration.DefaultSettingValueAttribute("DodgerBlue")> _
        Public Property bc() As Global.System.Drawing.Color
            Get
                Return CType(Me("bc"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("bc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property time_update() As String
            Get
                Return CType(Me("time_update"), String)
            End Get
            Set(value As String)
                Me("time_update") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property check_perhour() As Boolean
            Get
                Return CType(Me("check_perhour"), Boolean)
            End Get
            Set(value As Boolean)
                Me("check_perhour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property check_perday() As Boolean
            Get
                Return CType(Me("check_perday"), Boolean)
            End Get
            Set(value As Boolean)
                Me("check_perday") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property IsAutoUpdate() As Boolean
            Get
                Return CType(Me("IsAutoUpdate"), Boolean)
            End Get
            Set(value As Boolean)
                Me("IsAutoUpdate") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Google_Hosts_Updater.My.MySettings
            Get
                Return Global.Google_Hosts_Updater.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
