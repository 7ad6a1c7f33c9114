Namespace My

    ''' <summary>
    ''' The saved house, building, floor and room of the user, and the database's connection string.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a01")> _
        Public Property PHaus() As Global.System.Guid
            Get
                Return CType(Me("PHaus"), Global.System.Guid)
            End Get
            Set(ByVal value As Global.System.Guid)
                Me("PHaus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("00000000-0000-0000-0000-000000000000")> _
        Public Property PRaumID() As Global.System.Guid
            Get
                Return CType(Me("PRaumID"), Global.System.Guid)
            End Get
            Set(ByVal value As Global.System.Guid)
                Me("PRaumID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PGebaeude() As String
            Get
                Return CType(Me("PGebaeude"), String)
            End Get
            Set(ByVal value As String)
                Me("PGebaeude") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PEtage() As String
            Get
                Return CType(Me("PEtage"), String)
            End Get
            Set(ByVal value As String)
                Me("PEtage") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Host=127.0.0.1;Port=5433;Database=zeitabrechnung;Username=zeitabrechnung")> _
        Public ReadOnly Property ZeitenConnectionString() As String
            Get
                Return CType(Me("ZeitenConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Zeitabrechnung.My.MySettings
            Get
                Return Global.Zeitabrechnung.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
