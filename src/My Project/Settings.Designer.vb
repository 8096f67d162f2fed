Namespace My

    ''' <summary>
    ''' The program's user settings (My Project\Settings.settings), read and saved by F000_IconMain.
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
        Public Property LanguageID() As String
            Get
                Return CType(Me("LanguageID"), String)
            End Get
            Set(ByVal value As String)
                Me("LanguageID") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.NetWork.My.MySettings
            Get
                Return Global.NetWork.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
