Namespace My

    ''' <summary>
    ''' The program's settings: HasProxy sends ServeHttpRequest's requests through the system proxy with
    ''' UserName and PassWord. Defaults are in app.config.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property HasProxy() As Boolean
            Get
                Return CType(Me("HasProxy"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HasProxy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserName() As String
            Get
                Return CType(Me("UserName"), String)
            End Get
            Set(ByVal value As String)
                Me("UserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PassWord() As String
            Get
                Return CType(Me("PassWord"), String)
            End Get
            Set(ByVal value As String)
                Me("PassWord") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Dasmoi.My.MySettings
            Get
                Return Global.Dasmoi.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
