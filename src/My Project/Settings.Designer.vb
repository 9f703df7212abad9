Namespace My

    ' The program's settings, read from MfgControlAdvancedHMI.exe.config (app.config beside the project).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property SettingsPanelPassword() As String
            Get
                Return CType(Me("SettingsPanelPassword"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property SerialSettingsPanelPassword() As String
            Get
                Return CType(Me("SerialSettingsPanelPassword"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.MfgControl.AdvancedHMI.My.MySettings
            Get
                Return Global.MfgControl.AdvancedHMI.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
