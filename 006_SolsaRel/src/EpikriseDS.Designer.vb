Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EpikriseDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Friend Class EpikriseDS
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Epikrise As tbl_EpikriseDataTable
    
    Private tabletbl_Epikrise_Tiltaksplan As tbl_Epikrise_TiltaksplanDataTable
    
    Private tabletbl_Pasienter_AnamneseJournal As tbl_Pasienter_AnamneseJournalDataTable
    
    Private tabletbl_Pasienter_SykehistorieJournal As tbl_Pasienter_SykehistorieJournalDataTable
    
    Private tabletbl_BehandlingsSerie As tbl_BehandlingsSerieDataTable
    
    Private tabletbl_Instillinger As tbl_InstillingerDataTable
    
    Private tabletbl_Tiltak As tbl_TiltakDataTable
    
    Private tabletbl_Leger As tbl_LegerDataTable
    
    Private tabletbl_Pasienter As tbl_PasienterDataTable
    
    Private tabletbl_Terapeuter As tbl_TerapeuterDataTable
    
    Private tabletbl_Hurtigrapport As tbl_HurtigrapportDataTable
    
    Private relationtbl_Epikrise_tbl_Epikrise_Tiltaksplan As Global.System.Data.DataRelation
    
    Private relationtbl_Epikrise_tbl_Pasienter_AnamneseJournal As Global.System.Data.DataRelation
    
    Private relationtbl_Epikrise_tbl_Pasienter_SykehistorieJournal As Global.System.Data.DataRelation
    
    Private relationtbl_BehandlingsSerie_tbl_Epikrise As Global.System.Data.DataRelation
    
    Private relationtbl_Epikrise_Tiltaksplan_tbl_Tiltak As Global.System.Data.DataRelation
    
    Private relationSerieLege1Rel As Global.System.Data.DataRelation
    
    Private relationSerieLege2Rel As Global.System.Data.DataRelation
    
    Private relationSeriePasientRel As Global.System.Data.DataRelation
    
    Private relationtbl_behandlingsSerie_tbl_Hurtigrapport As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl_Epikrise")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_EpikriseDataTable(ds.Tables("tbl_Epikrise")))
            End If
            If (Not (ds.Tables("tbl_Epikrise Tiltaksplan")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Epikrise_TiltaksplanDataTable(ds.Tables("tbl_Epikrise Tiltaksplan")))
            End If
            If (Not (ds.Tables("tbl_Pasienter_AnamneseJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Pasienter_AnamneseJournalDataTable(ds.Tables("tbl_Pasienter_AnamneseJournal")))
            End If
            If (Not (ds.Tables("tbl_Pasienter_SykehistorieJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Pasienter_SykehistorieJournalDataTable(ds.Tables("tbl_Pasienter_SykehistorieJournal")))
            End If
            If (Not (ds.Tables("tbl_BehandlingsSerie")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_BehandlingsSerieDataTable(ds.Tables("tbl_BehandlingsSerie")))
            End If
            If (Not (ds.Tables("tbl_Instillinger")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_InstillingerDataTable(ds.Tables("tbl_Instillinger")))
            End If
            If (Not (ds.Tables("tbl_Tiltak")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TiltakDataTable(ds.Tables("tbl_Tiltak")))
            End If
            If (Not (ds.Tables("tbl_Leger")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_LegerDataTable(ds.Tables("tbl_Leger")))
            End If
            If (Not (ds.Tables("tbl_Pasienter")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_PasienterDataTable(ds.Tables("tbl_Pasienter")))
            End If
            If (Not (ds.Tables("tbl_Terapeuter")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TerapeuterDataTable(ds.Tables("tbl_Terapeuter")))
            End If
            If (Not (ds.Tables("tbl_Hurtigrapport")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_HurtigrapportDataTable(ds.Tables("tbl_Hurtigrapport")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Epikrise() As tbl_EpikriseDataTable
        Get
            Return Me.tabletbl_Epikrise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Epikrise_Tiltaksplan() As tbl_Epikrise_TiltaksplanDataTable
        Get
            Return Me.tabletbl_Epikrise_Tiltaksplan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Pasienter_AnamneseJournal() As tbl_Pasienter_AnamneseJournalDataTable
        Get
            Return Me.tabletbl_Pasienter_AnamneseJournal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Pasienter_SykehistorieJournal() As tbl_Pasienter_SykehistorieJournalDataTable
        Get
            Return Me.tabletbl_Pasienter_SykehistorieJournal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_BehandlingsSerie() As tbl_BehandlingsSerieDataTable
        Get
            Return Me.tabletbl_BehandlingsSerie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Instillinger() As tbl_InstillingerDataTable
        Get
            Return Me.tabletbl_Instillinger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Tiltak() As tbl_TiltakDataTable
        Get
            Return Me.tabletbl_Tiltak
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Leger() As tbl_LegerDataTable
        Get
            Return Me.tabletbl_Leger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Pasienter() As tbl_PasienterDataTable
        Get
            Return Me.tabletbl_Pasienter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Terapeuter() As tbl_TerapeuterDataTable
        Get
            Return Me.tabletbl_Terapeuter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Hurtigrapport() As tbl_HurtigrapportDataTable
        Get
            Return Me.tabletbl_Hurtigrapport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EpikriseDS = CType(MyBase.Clone,EpikriseDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_Epikrise")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_EpikriseDataTable(ds.Tables("tbl_Epikrise")))
            End If
            If (Not (ds.Tables("tbl_Epikrise Tiltaksplan")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Epikrise_TiltaksplanDataTable(ds.Tables("tbl_Epikrise Tiltaksplan")))
            End If
            If (Not (ds.Tables("tbl_Pasienter_AnamneseJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Pasienter_AnamneseJournalDataTable(ds.Tables("tbl_Pasienter_AnamneseJournal")))
            End If
            If (Not (ds.Tables("tbl_Pasienter_SykehistorieJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Pasienter_SykehistorieJournalDataTable(ds.Tables("tbl_Pasienter_SykehistorieJournal")))
            End If
            If (Not (ds.Tables("tbl_BehandlingsSerie")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_BehandlingsSerieDataTable(ds.Tables("tbl_BehandlingsSerie")))
            End If
            If (Not (ds.Tables("tbl_Instillinger")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_InstillingerDataTable(ds.Tables("tbl_Instillinger")))
            End If
            If (Not (ds.Tables("tbl_Tiltak")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TiltakDataTable(ds.Tables("tbl_Tiltak")))
            End If
            If (Not (ds.Tables("tbl_Leger")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_LegerDataTable(ds.Tables("tbl_Leger")))
            End If
            If (Not (ds.Tables("tbl_Pasienter")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_PasienterDataTable(ds.Tables("tbl_Pasienter")))
            End If
            If (Not (ds.Tables("tbl_Terapeuter")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TerapeuterDataTable(ds.Tables("tbl_Terapeuter")))
            End If
            If (Not (ds.Tables("tbl_Hurtigrapport")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_HurtigrapportDataTable(ds.Tables("tbl_Hurtigrapport")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_Epikrise = CType(MyBase.Tables("tbl_Epikrise"),tbl_EpikriseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Epikrise) Is Nothing) Then
                Me.tabletbl_Epikrise.InitVars
            End If
        End If
        Me.tabletbl_Epikrise_Tiltaksplan = CType(MyBase.Tables("tbl_Epikrise Tiltaksplan"),tbl_Epikrise_TiltaksplanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Epikrise_Tiltaksplan) Is Nothing) Then
                Me.tabletbl_Epikrise_Tiltaksplan.InitVars
            End If
        End If
        Me.tabletbl_Pasienter_AnamneseJournal = CType(MyBase.Tables("tbl_Pasienter_AnamneseJournal"),tbl_Pasienter_AnamneseJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Pasienter_AnamneseJournal) Is Nothing) Then
                Me.tabletbl_Pasienter_AnamneseJournal.InitVars
            End If
        End If
        Me.tabletbl_Pasienter_SykehistorieJournal = CType(MyBase.Tables("tbl_Pasienter_SykehistorieJournal"),tbl_Pasienter_SykehistorieJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Pasienter_SykehistorieJournal) Is Nothing) Then
                Me.tabletbl_Pasienter_SykehistorieJournal.InitVars
            End If
        End If
        Me.tabletbl_BehandlingsSerie = CType(MyBase.Tables("tbl_BehandlingsSerie"),tbl_BehandlingsSerieDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_BehandlingsSerie) Is Nothing) Then
                Me.tabletbl_BehandlingsSerie.InitVars
            End If
        End If
        Me.tabletbl_Instillinger = CType(MyBase.Tables("tbl_Instillinger"),tbl_InstillingerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Instillinger) Is Nothing) Then
                Me.tabletbl_Instillinger.InitVars
            End If
        End If
        Me.tabletbl_Tiltak = CType(MyBase.Tables("tbl_Tiltak"),tbl_TiltakDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Tiltak) Is Nothing) Then
                Me.tabletbl_Tiltak.InitVars
            End If
        End If
        Me.tabletbl_Leger = CType(MyBase.Tables("tbl_Leger"),tbl_LegerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Leger) Is Nothing) Then
                Me.tabletbl_Leger.InitVars
            End If
        End If
        Me.tabletbl_Pasienter = CType(MyBase.Tables("tbl_Pasienter"),tbl_PasienterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Pasienter) Is Nothing) Then
                Me.tabletbl_Pasienter.InitVars
            End If
        End If
        Me.tabletbl_Terapeuter = CType(MyBase.Tables("tbl_Terapeuter"),tbl_TerapeuterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Terapeuter) Is Nothing) Then
                Me.tabletbl_Terapeuter.InitVars
            End If
        End If
        Me.tabletbl_Hurtigrapport = CType(MyBase.Tables("tbl_Hurtigrapport"),tbl_HurtigrapportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Hurtigrapport) Is Nothing) Then
                Me.tabletbl_Hurtigrapport.InitVars
            End If
        End If
        Me.relationtbl_Epikrise_tbl_Epikrise_Tiltaksplan = Me.Relations("tbl_Epikrise_tbl_Epikrise Tiltaksplan")
        Me.relationtbl_Epikrise_tbl_Pasienter_AnamneseJournal = Me.Relations("tbl_Epikrise_tbl_Pasienter_AnamneseJournal")
        Me.relationtbl_Epikrise_tbl_Pasienter_SykehistorieJournal = Me.Relations("tbl_Epikrise_tbl_Pasienter_SykehistorieJournal")
        Me.relationtbl_BehandlingsSerie_tbl_Epikrise = Me.Relations("tbl_BehandlingsSerie_tbl_Epikrise")
        Me.relationtbl_Epikrise_Tiltaksplan_tbl_Tiltak = Me.Relations("tbl_Epikrise Tiltaksplan_tbl_Tiltak")
        Me.relationSerieLege1Rel = Me.Relations("SerieLege1Rel")
        Me.relationSerieLege2Rel = Me.Relations("SerieLege2Rel")
        Me.relationSeriePasientRel = Me.Relations("SeriePasientRel")
        Me.relationtbl_behandlingsSerie_tbl_Hurtigrapport = Me.Relations("tbl_behandlingsSerie_tbl_Hurtigrapport")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "EpikriseDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EpikriseDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_Epikrise = New tbl_EpikriseDataTable()
        MyBase.Tables.Add(Me.tabletbl_Epikrise)
        Me.tabletbl_Epikrise_Tiltaksplan = New tbl_Epikrise_TiltaksplanDataTable()
        MyBase.Tables.Add(Me.tabletbl_Epikrise_Tiltaksplan)
        Me.tabletbl_Pasienter_AnamneseJournal = New tbl_Pasienter_AnamneseJournalDataTable()
        MyBase.Tables.Add(Me.tabletbl_Pasienter_AnamneseJournal)
        Me.tabletbl_Pasienter_SykehistorieJournal = New tbl_Pasienter_SykehistorieJournalDataTable()
        MyBase.Tables.Add(Me.tabletbl_Pasienter_SykehistorieJournal)
        Me.tabletbl_BehandlingsSerie = New tbl_BehandlingsSerieDataTable()
        MyBase.Tables.Add(Me.tabletbl_BehandlingsSerie)
        Me.tabletbl_Instillinger = New tbl_InstillingerDataTable()
        MyBase.Tables.Add(Me.tabletbl_Instillinger)
        Me.tabletbl_Tiltak = New tbl_TiltakDataTable()
        MyBase.Tables.Add(Me.tabletbl_Tiltak)
        Me.tabletbl_Leger = New tbl_LegerDataTable()
        MyBase.Tables.Add(Me.tabletbl_Leger)
        Me.tabletbl_Pasienter = New tbl_PasienterDataTable()
        MyBase.Tables.Add(Me.tabletbl_Pasienter)
        Me.tabletbl_Terapeuter = New tbl_TerapeuterDataTable()
        MyBase.Tables.Add(Me.tabletbl_Terapeuter)
        Me.tabletbl_Hurtigrapport = New tbl_HurtigrapportDataTable()
        MyBase.Tables.Add(Me.tabletbl_Hurtigrapport)
        Me.relationtbl_Epikrise_tbl_Epikrise_Tiltaksplan = New Global.System.Data.DataRelation("tbl_Epikrise_tbl_Epikrise Tiltaksplan", New Global.System.Data.DataColumn() {Me.tabletbl_Epikrise.SerieIDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Epikrise_Tiltaksplan.SerieIDColumn}, false)
        Me.Relations.Add(Me.relationtbl_Epikrise_tbl_Epikrise_Tiltaksplan)
        Me.relationtbl_Epikrise_tbl_Pasienter_AnamneseJournal = New Global.System.Data.DataRelation("tbl_Epikrise_tbl_Pasienter_AnamneseJournal", New Global.System.Data.DataColumn() {Me.tabletbl_Epikrise.AnamneseIDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Pasienter_AnamneseJournal.IDColumn}, false)
        Me.Relations.Add(Me.relationtbl_Epikrise_tbl_Pasienter_AnamneseJournal)
        Me.relationtbl_Epikrise_tbl_Pasienter_SykehistorieJournal = New Global.System.Data.DataRelation("tbl_Epikrise_tbl_Pasienter_SykehistorieJournal", New Global.System.Data.DataColumn() {Me.tabletbl_Epikrise.SykehistorieIDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Pasienter_SykehistorieJournal.IDColumn}, false)
        Me.Relations.Add(Me.relationtbl_Epikrise_tbl_Pasienter_SykehistorieJournal)
        Me.relationtbl_BehandlingsSerie_tbl_Epikrise = New Global.System.Data.DataRelation("tbl_BehandlingsSerie_tbl_Epikrise", New Global.System.Data.DataColumn() {Me.tabletbl_BehandlingsSerie.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Epikrise.SerieIDColumn}, false)
        Me.Relations.Add(Me.relationtbl_BehandlingsSerie_tbl_Epikrise)
        Me.relationtbl_Epikrise_Tiltaksplan_tbl_Tiltak = New Global.System.Data.DataRelation("tbl_Epikrise Tiltaksplan_tbl_Tiltak", New Global.System.Data.DataColumn() {Me.tabletbl_Epikrise_Tiltaksplan.TiltakskodeColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Tiltak.KodeColumn}, false)
        Me.Relations.Add(Me.relationtbl_Epikrise_Tiltaksplan_tbl_Tiltak)
        Me.relationSerieLege1Rel = New Global.System.Data.DataRelation("SerieLege1Rel", New Global.System.Data.DataColumn() {Me.tabletbl_Leger.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_BehandlingsSerie.HenvistFraID1Column}, false)
        Me.Relations.Add(Me.relationSerieLege1Rel)
        Me.relationSerieLege2Rel = New Global.System.Data.DataRelation("SerieLege2Rel", New Global.System.Data.DataColumn() {Me.tabletbl_Leger.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_BehandlingsSerie.HenvistFraID2Column}, false)
        Me.Relations.Add(Me.relationSerieLege2Rel)
        Me.relationSeriePasientRel = New Global.System.Data.DataRelation("SeriePasientRel", New Global.System.Data.DataColumn() {Me.tabletbl_Pasienter.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_BehandlingsSerie.PasientRegisterIDColumn}, false)
        Me.Relations.Add(Me.relationSeriePasientRel)
        Me.relationtbl_behandlingsSerie_tbl_Hurtigrapport = New Global.System.Data.DataRelation("tbl_behandlingsSerie_tbl_Hurtigrapport", New Global.System.Data.DataColumn() {Me.tabletbl_BehandlingsSerie.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Hurtigrapport.SerieIDColumn}, false)
        Me.Relations.Add(Me.relationtbl_behandlingsSerie_tbl_Hurtigrapport)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetbl_Epikrise() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetbl_Epikrise_Tiltaksplan() As Boolean
        Return false
    End Function
    
End Class
