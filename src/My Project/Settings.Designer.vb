Option Strict On
Option Explicit On

Namespace My

    ' Réglages de l'application (Settings.settings), lus dans Evredex.exe.config.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public ReadOnly Property Matlab() As Boolean
            Get
                Return CType(Me("Matlab"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public ReadOnly Property TRNSYS() As Boolean
            Get
                Return CType(Me("TRNSYS"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public ReadOnly Property GestionMateriel() As Boolean
            Get
                Return CType(Me("GestionMateriel"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public ReadOnly Property Calcul_Debuggage() As Boolean
            Get
                Return CType(Me("Calcul_Debuggage"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public ReadOnly Property RapportComplémentaire() As Boolean
            Get
                Return CType(Me("RapportComplémentaire"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")> _
        Public ReadOnly Property TRNSYS_Online() As Integer
            Get
                Return CType(Me("TRNSYS_Online"), Integer)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public ReadOnly Property TRNSYS_Meteo() As Integer
            Get
                Return CType(Me("TRNSYS_Meteo"), Integer)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\TRNSYS17\EXE\TRNEXE.EXE")> _
        Public ReadOnly Property TRNSYS_Exe() As String
            Get
                Return CType(Me("TRNSYS_Exe"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Evredex.My.MySettings
            Get
                Return Global.Evredex.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
