' Exposes the shared AppSettings instance through a Settings property, so callers can reach it
' without naming the settings class.
Imports App.Configuration

Namespace App.Support

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module SettingsHolder

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As AppSettings
            Get
                Return AppSettings.Default
            End Get
        End Property
    End Module
End Namespace
