Namespace My

    'Paramètres de l'application : valeurs par défaut dans les attributs, adresse du service aussi dans app.config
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
         Global.System.Configuration.DefaultSettingValueAttribute("FR")> _
        Public Property Code_Langue() As String
            Get
                Return CType(Me("Code_Langue"), String)
            End Get
            Set(ByVal value As String)
                Me("Code_Langue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FormMasterMaxSize() As Boolean
            Get
                Return CType(Me("FormMasterMaxSize"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FormMasterMaxSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1054, 666")> _
        Public Property FormMasterSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("FormMasterSize"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("FormMasterSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property User_Login() As String
            Get
                Return CType(Me("User_Login"), String)
            End Get
            Set(ByVal value As String)
                Me("User_Login") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property User_Pwd() As String
            Get
                Return CType(Me("User_Pwd"), String)
            End Get
            Set(ByVal value As String)
                Me("User_Pwd") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.points-service.example/WebServices/WsPointUser.asmx")> _
        Public ReadOnly Property Tr_Explorer_WsPointUser_WsPointUser() As String
            Get
                Return CType(Me("Tr_Explorer_WsPointUser_WsPointUser"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Tr_Explorer.My.MySettings
            Get
                Return Global.Tr_Explorer.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
