Option Strict On
Option Explicit On

Namespace My
    'Settings of Settings.settings.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property trial() As Integer
            Get
                Return CType(Me("trial"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("trial") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Aes_Hacker_Edition.My.MySettings
            Get
                Return Global.Aes_Hacker_Edition.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
