Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property fullscreen() As Boolean
            Get
                Return CType(Me("fullscreen"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("fullscreen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("640")> _
        Public Property screenX() As Integer
            Get
                Return CType(Me("screenX"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("screenX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("480")> _
        Public Property screenY() As Integer
            Get
                Return CType(Me("screenY"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("screenY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("75")> _
        Public Property fov() As Integer
            Get
                Return CType(Me("fov"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("fov") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.NothingSimulator.My.MySettings
            Get
                Return Global.NothingSimulator.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
