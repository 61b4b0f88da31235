Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("4")>
        Public Property DefaultPort() As String
            Get
                Return CType(Me("DefaultPort"), String)
            End Get
            Set
                Me("DefaultPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("5")>
        Public Property DefaultPortTorque() As String
            Get
                Return CType(Me("DefaultPortTorque"), String)
            End Get
            Set
                Me("DefaultPortTorque") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Speicherpfad() As String
            Get
                Return CType(Me("Speicherpfad"), String)
            End Get
            Set
                Me("Speicherpfad") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property SpeicherpfadVorlagePruefprotokoll() As String
            Get
                Return CType(Me("SpeicherpfadVorlagePruefprotokoll"), String)
            End Get
            Set
                Me("SpeicherpfadVorlagePruefprotokoll") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Speicherpfad_Ziel_Pruefprotokoll() As String
            Get
                Return CType(Me("Speicherpfad_Ziel_Pruefprotokoll"), String)
            End Get
            Set
                Me("Speicherpfad_Ziel_Pruefprotokoll") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("english")>
        Public Property Language() As String
            Get
                Return CType(Me("Language"), String)
            End Get
            Set
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property SecurityLevel() As Integer
            Get
                Return CType(Me("SecurityLevel"), Integer)
            End Get
            Set
                Me("SecurityLevel") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.LANVOBEX.MELRETIX.My.MySettings
            Get
                Return Global.LANVOBEX.MELRETIX.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
