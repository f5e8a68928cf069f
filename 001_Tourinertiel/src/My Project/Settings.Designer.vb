Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The program's settings (Tourinertiel.exe.config, section applicationSettings). Mot_de_passe opens the simulator's
    ''' own settings (passe → paramètre_tour); it can be changed there without rebuilding the program.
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
         Global.System.Configuration.DefaultSettingValueAttribute("BRIRENEX")>
        Public ReadOnly Property Mot_de_passe() As String
            Get
                Return CType(Me("Mot_de_passe"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Tour_inertiel.My.MySettings
            Get
                Return Global.Tour_inertiel.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
