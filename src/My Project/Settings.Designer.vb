Namespace My

    'The user settings: the labels (Atalho) and the code (Código) of the editor's five shortcuts.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Atalho 1")> _
        Public Property Atalho1() As String
            Get
                Return CType(Me("Atalho1"), String)
            End Get
            Set(ByVal value As String)
                Me("Atalho1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Atalho 2")> _
        Public Property Atalho2() As String
            Get
                Return CType(Me("Atalho2"), String)
            End Get
            Set(ByVal value As String)
                Me("Atalho2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Atalho 3")> _
        Public Property Atalho3() As String
            Get
                Return CType(Me("Atalho3"), String)
            End Get
            Set(ByVal value As String)
                Me("Atalho3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Atalho 4")> _
        Public Property Atalho4() As String
            Get
                Return CType(Me("Atalho4"), String)
            End Get
            Set(ByVal value As String)
                Me("Atalho4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Atalho 5")> _
        Public Property Atalho5() As String
            Get
                Return CType(Me("Atalho5"), String)
            End Get
            Set(ByVal value As String)
                Me("Atalho5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Código1() As String
            Get
                Return CType(Me("Código1"), String)
            End Get
            Set(ByVal value As String)
                Me("Código1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Código2() As String
            Get
                Return CType(Me("Código2"), String)
            End Get
            Set(ByVal value As String)
                Me("Código2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Código3() As String
            Get
                Return CType(Me("Código3"), String)
            End Get
            Set(ByVal value As String)
                Me("Código3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Código4() As String
            Get
                Return CType(Me("Código4"), String)
            End Get
            Set(ByVal value As String)
                Me("Código4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Código5() As String
            Get
                Return CType(Me("Código5"), String)
            End Get
            Set(ByVal value As String)
                Me("Código5") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Gerador_de_scripts.My.MySettings
            Get
                Return Global.Gerador_de_scripts.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
