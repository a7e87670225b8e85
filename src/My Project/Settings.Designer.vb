Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.statistikdienst.example/update/mivovel.txt")>
        Public Property UpdateURL() As String
            Get
                Return CType(Me("UpdateURL"), String)
            End Get
            Set(value As String)
                Me("UpdateURL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"), Boolean)
            End Get
            Set(value As Boolean)
                Me("AutoUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property UpdateDelay() As Double
            Get
                Return CType(Me("UpdateDelay"), Double)
            End Get
            Set(value As Double)
                Me("UpdateDelay") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.Mivovel.My.MySettings
            Get
                Return Global.Mivovel.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
