Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.7.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SikkerhetskopiNavn() As String
            Get
                Return CType(Me("SikkerhetskopiNavn"),String)
            End Get
            Set
                Me("SikkerhetskopiNavn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SisteSikkerhetskopiBane() As String
            Get
                Return CType(Me("SisteSikkerhetskopiBane"),String)
            End Get
            Set
                Me("SisteSikkerhetskopiBane") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SisteGjenopprettingsBane() As String
            Get
                Return CType(Me("SisteGjenopprettingsBane"),String)
            End Get
            Set
                Me("SisteGjenopprettingsBane") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ErAvansertModus() As Boolean
            Get
                Return CType(Me("ErAvansertModus"),Boolean)
            End Get
            Set
                Me("ErAvansertModus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ErInstillingerOppdatert() As Boolean
            Get
                Return CType(Me("ErInstillingerOppdatert"),Boolean)
            End Get
            Set
                Me("ErInstillingerOppdatert") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LagNyMappe() As Boolean
            Get
                Return CType(Me("LagNyMappe"),Boolean)
            End Get
            Set
                Me("LagNyMappe") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DatoBane() As Boolean
            Get
                Return CType(Me("DatoBane"),Boolean)
            End Get
            Set
                Me("DatoBane") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("450")>  _
        Public Property AvansertSizeHeight() As Integer
            Get
                Return CType(Me("AvansertSizeHeight"),Integer)
            End Get
            Set
                Me("AvansertSizeHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("750")>  _
        Public Property AvansertSizeWidth() As Integer
            Get
                Return CType(Me("AvansertSizeWidth"),Integer)
            End Get
            Set
                Me("AvansertSizeWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("350")>  _
        Public Property EnkelSizeHeight() As Integer
            Get
                Return CType(Me("EnkelSizeHeight"),Integer)
            End Get
            Set
                Me("EnkelSizeHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("600")>  _
        Public Property EnkelSizeWidth() As Integer
            Get
                Return CType(Me("EnkelSizeWidth"),Integer)
            End Get
            Set
                Me("EnkelSizeWidth") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Sikkerhetskopi.My.MySettings
            Get
                Return Global.Sikkerhetskopi.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
