Namespace My

    ''' <summary>
    ''' The saved Amazon S3 account, and the address of the S3 service it is reached at
    ''' (Amazon's by default; the Use SSL choice picks https or http).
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
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property S3DisplayName() As String
            Get
                Return CType(Me("S3DisplayName"), String)
            End Get
            Set(ByVal value As String)
                Me("S3DisplayName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property S3AccessKey() As String
            Get
                Return CType(Me("S3AccessKey"), String)
            End Get
            Set(ByVal value As String)
                Me("S3AccessKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property S3SecretKey() As String
            Get
                Return CType(Me("S3SecretKey"), String)
            End Get
            Set(ByVal value As String)
                Me("S3SecretKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property S3Bucket() As String
            Get
                Return CType(Me("S3Bucket"), String)
            End Get
            Set(ByVal value As String)
                Me("S3Bucket") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property S3Prefix() As String
            Get
                Return CType(Me("S3Prefix"), String)
            End Get
            Set(ByVal value As String)
                Me("S3Prefix") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property S3UseSsl() As Boolean
            Get
                Return CType(Me("S3UseSsl"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("S3UseSsl") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("s3.amazonaws.com")> _
        Public ReadOnly Property S3ServiceAddress() As String
            Get
                Return CType(Me("S3ServiceAddress"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.JaldaVia.My.MySettings
            Get
                Return Global.JaldaVia.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
