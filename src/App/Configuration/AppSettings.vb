' Provides one process-wide settings object: a single AppSettings is created when the class is
' first used and wrapped by ApplicationSettingsBase.Synchronized, which locks access to its
' setting values.
Namespace App.Configuration

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.6.0.0"),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class AppSettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Default always returns this same synchronized instance.
        ''' </summary>
        Private Shared defaultInstance As AppSettings = DirectCast(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New AppSettings()), AppSettings)

        Public Shared ReadOnly Property [Default] As AppSettings
            Get
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace
