Namespace My

    ''' <summary>
    ''' The settings of Settings.settings: application-scoped strings read from their default values.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Dispersion Calc, version 1.0")>
        Public ReadOnly Property VersionMessage() As String
            Get
                Return CType(Me("VersionMessage"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("For questions about this program, ask the person or team who gave it to you.")>
        Public ReadOnly Property ContactMessage() As String
            Get
                Return CType(Me("ContactMessage"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.DilutionCalc.My.MySettings
            Get
                Return Global.DilutionCalc.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
