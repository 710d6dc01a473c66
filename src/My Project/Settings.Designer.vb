Namespace My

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
        Public Property PathToData() As String
            Get
                Return CType(Me("PathToData"), String)
            End Get
            Set(ByVal value As String)
                Me("PathToData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PictureFolder() As String
            Get
                Return CType(Me("PictureFolder"), String)
            End Get
            Set(ByVal value As String)
                Me("PictureFolder") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Auto_Shop_Invoicer.My.MySettings
            Get
                Return Global.Auto_Shop_Invoicer.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
