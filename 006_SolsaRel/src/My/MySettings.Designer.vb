Imports SolsaRel.BehKrav

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.7.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Sub New()
            MyBase.New()
        End Sub
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            Dim _cs As New fellesConnectionStrings
            Me("EldaLix_Data3ConnectionString") = _cs.AT3Connectionstring()
            Me("regningConnectionString") = _cs.RegningConnectionString()
            Me("PostkontorConnectionString") = _cs.PostkontorConnectionString()
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\AlraVio Terapeut\Data\AlraVio Terapeut" & _
            "_Data3.mdb"";Persist Security Info=True;Password=USER_PASSWORD;User ID=USER_ID;Jet OLEDB" & _
            ":System database=""C:\AlraVio Terapeut\grp.bak"";Jet OLEDB:Database Password=DATABASE_PASSWORD")>  _
        Public ReadOnly Property EldaLix_Data3ConnectionString() As String
            Get
                Return CType(Me("EldaLix_Data3ConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\AlraVio\Terapeut\Postkontor.mde;Passwo" & _
            "rd=POSTKONTOR_PASSWORD")>  _
        Public ReadOnly Property PostkontorConnectionString() As String
            Get
                Return CType(Me("PostkontorConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\AlraVio\Terapeut\regning.mde;Password" & _
            "=REGNING_PASSWORD")>  _
        Public ReadOnly Property regningConnectionString() As String
            Get
                Return CType(Me("regningConnectionString"),String)
            End Get
        End Property
    End Class
End Namespace
