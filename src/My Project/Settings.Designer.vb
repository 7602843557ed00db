Namespace My
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("ca-app-pub-3940256099942544/6300978111")> _
        Public Property AdID() As String
            Get
                Return CType(Me("AdID"), String)
            End Get
            Set(value As String)
                Me("AdID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("ca-app-pub-3940256099942544/1033173712")> _
        Public Property Inter_ID() As String
            Get
                Return CType(Me("Inter_ID"), String)
            End Get
            Set(value As String)
                Me("Inter_ID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30000")> _
        Public Property Inter_Refresh() As String
            Get
                Return CType(Me("Inter_Refresh"), String)
            End Get
            Set(value As String)
                Me("Inter_Refresh") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property About_Dialog_Text() As String
            Get
                Return CType(Me("About_Dialog_Text"), String)
            End Get
            Set(value As String)
                Me("About_Dialog_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Default")> _
        Public Property Logo() As String
            Get
                Return CType(Me("Logo"), String)
            End Get
            Set(value As String)
                Me("Logo") = value
            End Set
        End Property

        ''' <summary>The licence server that Register asks about a key.</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8707/check")> _
        Public ReadOnly Property LicenceServer() As String
            Get
                Return CType(Me("LicenceServer"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
