Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TakstregisterDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Friend Class TakstregisterDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_BehandlingsSerie_Takstregister As tbl_BehandlingsSerie_TakstregisterDataTable
    
    Private tabletbl_BehandlingsSerie_Takstregister_M As tbl_BehandlingsSerie_Takstregister_MDataTable
    
    Private tableFraDatoerGruppert As FraDatoerGruppertDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_BehandlingsSerie_Takstregister() As tbl_BehandlingsSerie_TakstregisterDataTable
        Get
            Return Me.tabletbl_BehandlingsSerie_Takstregister
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_BehandlingsSerie_Takstregister_M() As tbl_BehandlingsSerie_Takstregister_MDataTable
        Get
            Return Me.tabletbl_BehandlingsSerie_Takstregister_M
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FraDatoerGruppert() As FraDatoerGruppertDataTable
        Get
            Return Me.tableFraDatoerGruppert
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TakstregisterDataSett"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TakstregisterDataSet.xsd"
        Me.EnforceConstraints = true
        Me.tabletbl_BehandlingsSerie_Takstregister = New tbl_BehandlingsSerie_TakstregisterDataTable()
        MyBase.Tables.Add(Me.tabletbl_BehandlingsSerie_Takstregister)
        Me.tabletbl_BehandlingsSerie_Takstregister_M = New tbl_BehandlingsSerie_Takstregister_MDataTable()
        MyBase.Tables.Add(Me.tabletbl_BehandlingsSerie_Takstregister_M)
        Me.tableFraDatoerGruppert = New FraDatoerGruppertDataTable()
        MyBase.Tables.Add(Me.tableFraDatoerGruppert)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tbl_BehandlingsSerie_TakstregisterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_BehandlingsSerie_TakstregisterRow)
        
        Private columnTakstkode As Global.System.Data.DataColumn
        
        Private columnTakst_beskrivelse As Global.System.Data.DataColumn
        
        Private columnHonorarTakst As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst As Global.System.Data.DataColumn
        
        Private columnTillegg As Global.System.Data.DataColumn
        
        Private columnMinutter As Global.System.Data.DataColumn
        
        Private columnRefusjon1 As Global.System.Data.DataColumn
        
        Private columnTakstHarEgenandel As Global.System.Data.DataColumn
        
        Private columnFraDato As Global.System.Data.DataColumn
        
        Private columnIndBehFormGruppe As Global.System.Data.DataColumn
        
        Private columnBrukertype As Global.System.Data.DataColumn
        
        Private columnUgyldig As Global.System.Data.DataColumn
        
        Private columnGyldig As Global.System.Data.DataColumn
        
        Private columnMerknad As Global.System.Data.DataColumn
        
        Private columnRepitisjon As Global.System.Data.DataColumn
        
        Private columnSerieRepitisjon As Global.System.Data.DataColumn
        
        Private columnKrever As Global.System.Data.DataColumn
        
        Private columnFullBeskrivelse As Global.System.Data.DataColumn
        
        Private columnIkkeHelfo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_BehandlingsSerie Takstregister"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst_beskrivelseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst_beskrivelse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonorarTakstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonorarTakst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TilleggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinutterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Refusjon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefusjon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstHarEgenandelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstHarEgenandel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FraDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFraDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndBehFormGruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndBehFormGruppe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrukertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrukertype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UgyldigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgyldig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GyldigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyldig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MerknadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerknad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepitisjonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepitisjon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieRepitisjonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieRepitisjon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KreverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKrever
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullBeskrivelseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullBeskrivelse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkkeHelfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkkeHelfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_BehandlingsSerie_TakstregisterRow
            Get
                Return CType(Me.Rows(index),tbl_BehandlingsSerie_TakstregisterRow)
            End Get
        End Property
        
        Public Event tbl_BehandlingsSerie_TakstregisterRowChanging As tbl_BehandlingsSerie_TakstregisterRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerie_TakstregisterRowChanged As tbl_BehandlingsSerie_TakstregisterRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerie_TakstregisterRowDeleting As tbl_BehandlingsSerie_TakstregisterRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerie_TakstregisterRowDeleted As tbl_BehandlingsSerie_TakstregisterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_BehandlingsSerie_TakstregisterRow(ByVal row As tbl_BehandlingsSerie_TakstregisterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTakstkodeFraDatoBrukertype(ByVal Takstkode As String, ByVal FraDato As Date, ByVal Brukertype As Integer) As tbl_BehandlingsSerie_TakstregisterRow
            Return CType(Me.Rows.Find(New Object() {Takstkode, FraDato, Brukertype}),tbl_BehandlingsSerie_TakstregisterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_BehandlingsSerie_TakstregisterDataTable = CType(MyBase.Clone,tbl_BehandlingsSerie_TakstregisterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_BehandlingsSerie_TakstregisterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTakstkode = MyBase.Columns("Takstkode")
            Me.columnTakst_beskrivelse = MyBase.Columns("Takst beskrivelse")
            Me.columnHonorarTakst = MyBase.Columns("HonorarTakst")
            Me.columnReffusjonsTakst = MyBase.Columns("ReffusjonsTakst")
            Me.columnTillegg = MyBase.Columns("Tillegg")
            Me.columnMinutter = MyBase.Columns("Minutter")
            Me.columnRefusjon1 = MyBase.Columns("Refusjon1")
            Me.columnTakstHarEgenandel = MyBase.Columns("TakstHarEgenandel")
            Me.columnFraDato = MyBase.Columns("FraDato")
            Me.columnIndBehFormGruppe = MyBase.Columns("IndBehFormGruppe")
            Me.columnBrukertype = MyBase.Columns("Brukertype")
            Me.columnUgyldig = MyBase.Columns("Ugyldig")
            Me.columnGyldig = MyBase.Columns("Gyldig")
            Me.columnMerknad = MyBase.Columns("Merknad")
            Me.columnRepitisjon = MyBase.Columns("Repitisjon")
            Me.columnSerieRepitisjon = MyBase.Columns("SerieRepitisjon")
            Me.columnKrever = MyBase.Columns("Krever")
            Me.columnFullBeskrivelse = MyBase.Columns("FullBeskrivelse")
            Me.columnIkkeHelfo = MyBase.Columns("IkkeHelfo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTakstkode = New Global.System.Data.DataColumn("Takstkode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkode)
            Me.columnTakst_beskrivelse = New Global.System.Data.DataColumn("Takst beskrivelse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst_beskrivelse)
            Me.columnHonorarTakst = New Global.System.Data.DataColumn("HonorarTakst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonorarTakst)
            Me.columnReffusjonsTakst = New Global.System.Data.DataColumn("ReffusjonsTakst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst)
            Me.columnTillegg = New Global.System.Data.DataColumn("Tillegg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg)
            Me.columnMinutter = New Global.System.Data.DataColumn("Minutter", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinutter)
            Me.columnRefusjon1 = New Global.System.Data.DataColumn("Refusjon1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefusjon1)
            Me.columnTakstHarEgenandel = New Global.System.Data.DataColumn("TakstHarEgenandel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstHarEgenandel)
            Me.columnFraDato = New Global.System.Data.DataColumn("FraDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFraDato)
            Me.columnIndBehFormGruppe = New Global.System.Data.DataColumn("IndBehFormGruppe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndBehFormGruppe)
            Me.columnBrukertype = New Global.System.Data.DataColumn("Brukertype", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrukertype)
            Me.columnUgyldig = New Global.System.Data.DataColumn("Ugyldig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgyldig)
            Me.columnGyldig = New Global.System.Data.DataColumn("Gyldig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyldig)
            Me.columnMerknad = New Global.System.Data.DataColumn("Merknad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerknad)
            Me.columnRepitisjon = New Global.System.Data.DataColumn("Repitisjon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepitisjon)
            Me.columnSerieRepitisjon = New Global.System.Data.DataColumn("SerieRepitisjon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieRepitisjon)
            Me.columnKrever = New Global.System.Data.DataColumn("Krever", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKrever)
            Me.columnFullBeskrivelse = New Global.System.Data.DataColumn("FullBeskrivelse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullBeskrivelse)
            Me.columnIkkeHelfo = New Global.System.Data.DataColumn("IkkeHelfo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkkeHelfo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTakstkode, Me.columnFraDato, Me.columnBrukertype}, true))
            Me.columnTakstkode.AllowDBNull = false
            Me.columnFraDato.AllowDBNull = false
            Me.columnBrukertype.AllowDBNull = false
            Me.columnTakstkode.MaxLength = 7
            Me.columnTakst_beskrivelse.MaxLength = 50
            Me.columnUgyldig.MaxLength = 255
            Me.columnGyldig.MaxLength = 255
            Me.columnMerknad.MaxLength = 255
            Me.columnKrever.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_BehandlingsSerie_TakstregisterRow() As tbl_BehandlingsSerie_TakstregisterRow
            Return CType(Me.NewRow,tbl_BehandlingsSerie_TakstregisterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_BehandlingsSerie_TakstregisterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_BehandlingsSerie_TakstregisterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_BehandlingsSerie_TakstregisterRowChanged(Me, New tbl_BehandlingsSerie_TakstregisterRowChangeEvent(CType(e.Row,tbl_BehandlingsSerie_TakstregisterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_BehandlingsSerie_TakstregisterRowChanging(Me, New tbl_BehandlingsSerie_TakstregisterRowChangeEvent(CType(e.Row,tbl_BehandlingsSerie_TakstregisterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_BehandlingsSerie_TakstregisterRowDeleted(Me, New tbl_BehandlingsSerie_TakstregisterRowChangeEvent(CType(e.Row,tbl_BehandlingsSerie_TakstregisterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_BehandlingsSerie_TakstregisterRowDeleting(Me, New tbl_BehandlingsSerie_TakstregisterRowChangeEvent(CType(e.Row,tbl_BehandlingsSerie_TakstregisterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_BehandlingsSerie_TakstregisterRow(ByVal row As tbl_BehandlingsSerie_TakstregisterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_BehandlingsSerie_TakstregisterRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_BehandlingsSerie_Takstregister As tbl_BehandlingsSerie_TakstregisterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_BehandlingsSerie_Takstregister = CType(Me.Table,tbl_BehandlingsSerie_TakstregisterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Takstkode() As String
            Get
                Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.TakstkodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.TakstkodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Takst_beskrivelse() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.Takst_beskrivelseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst beskrivelse' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.Takst_beskrivelseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonorarTakst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.HonorarTakstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonorarTakst' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.HonorarTakstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReffusjonsTakst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.ReffusjonsTakstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.ReffusjonsTakstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tillegg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.TilleggColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.TilleggColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minutter() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.MinutterColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minutter' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.MinutterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FraDato() As Date
            Get
                Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.FraDatoColumn),Date)
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.FraDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brukertype() As Integer
            Get
                Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.BrukertypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.BrukertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ugyldig() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.UgyldigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugyldig' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.UgyldigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gyldig() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.GyldigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gyldig' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.GyldigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Merknad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.MerknadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Merknad' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.MerknadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Repitisjon() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.RepitisjonColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repitisjon' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.RepitisjonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerieRepitisjon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.SerieRepitisjonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieRepitisjon' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.SerieRepitisjonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Krever() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.KreverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Krever' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.KreverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullBeskrivelse() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.FullBeskrivelseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullBeskrivelse' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.FullBeskrivelseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkkeHelfo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister.IkkeHelfoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkkeHelfo' in table 'tbl_BehandlingsSerie Takstregister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister.IkkeHelfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTakst_beskrivelseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister.Takst_beskrivelseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUgyldigNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister.UgyldigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGyldigNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister.GyldigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMerknadNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister.MerknadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepitisjonNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister.RepitisjonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieRepitisjonNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister.SerieRepitisjonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKreverNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister.KreverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullBeskrivelseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister.FullBeskrivelseColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_BehandlingsSerie_TakstregisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_BehandlingsSerie_TakstregisterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_BehandlingsSerie_TakstregisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_BehandlingsSerie_TakstregisterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tbl_BehandlingsSerie_Takstregister_MDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_BehandlingsSerie_Takstregister_MRow)
        
        Private columnDatogruppe As Global.System.Data.DataColumn
        
        Private columnBrukergruppe As Global.System.Data.DataColumn
        
        Private columnMType As Global.System.Data.DataColumn
        
        Private columnBeskrivelse As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_BehandlingsSerie_Takstregister_M"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatogruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatogruppe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrukergruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrukergruppe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BeskrivelseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeskrivelse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_BehandlingsSerie_Takstregister_MRow
            Get
                Return CType(Me.Rows(index),tbl_BehandlingsSerie_Takstregister_MRow)
            End Get
        End Property
        
        Public Event tbl_BehandlingsSerie_Takstregister_MRowChanging As tbl_BehandlingsSerie_Takstregister_MRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerie_Takstregister_MRowChanged As tbl_BehandlingsSerie_Takstregister_MRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerie_Takstregister_MRowDeleting As tbl_BehandlingsSerie_Takstregister_MRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerie_Takstregister_MRowDeleted As tbl_BehandlingsSerie_Takstregister_MRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_BehandlingsSerie_Takstregister_MRow(ByVal row As tbl_BehandlingsSerie_Takstregister_MRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_BehandlingsSerie_Takstregister_MDataTable = CType(MyBase.Clone,tbl_BehandlingsSerie_Takstregister_MDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_BehandlingsSerie_Takstregister_MDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatogruppe = MyBase.Columns("Datogruppe")
            Me.columnBrukergruppe = MyBase.Columns("Brukergruppe")
            Me.columnMType = MyBase.Columns("MType")
            Me.columnBeskrivelse = MyBase.Columns("Beskrivelse")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatogruppe = New Global.System.Data.DataColumn("Datogruppe", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatogruppe)
            Me.columnBrukergruppe = New Global.System.Data.DataColumn("Brukergruppe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrukergruppe)
            Me.columnMType = New Global.System.Data.DataColumn("MType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMType)
            Me.columnBeskrivelse = New Global.System.Data.DataColumn("Beskrivelse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeskrivelse)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_BehandlingsSerie_Takstregister_MRow() As tbl_BehandlingsSerie_Takstregister_MRow
            Return CType(Me.NewRow,tbl_BehandlingsSerie_Takstregister_MRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_BehandlingsSerie_Takstregister_MRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_BehandlingsSerie_Takstregister_MRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_BehandlingsSerie_Takstregister_MRowChanged(Me, New tbl_BehandlingsSerie_Takstregister_MRowChangeEvent(CType(e.Row,tbl_BehandlingsSerie_Takstregister_MRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_BehandlingsSerie_Takstregister_MRowChanging(Me, New tbl_BehandlingsSerie_Takstregister_MRowChangeEvent(CType(e.Row,tbl_BehandlingsSerie_Takstregister_MRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_BehandlingsSerie_Takstregister_MRowDeleted(Me, New tbl_BehandlingsSerie_Takstregister_MRowChangeEvent(CType(e.Row,tbl_BehandlingsSerie_Takstregister_MRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_BehandlingsSerie_Takstregister_MRowDeleting(Me, New tbl_BehandlingsSerie_Takstregister_MRowChangeEvent(CType(e.Row,tbl_BehandlingsSerie_Takstregister_MRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_BehandlingsSerie_Takstregister_MRow(ByVal row As tbl_BehandlingsSerie_Takstregister_MRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_BehandlingsSerie_Takstregister_MRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_BehandlingsSerie_Takstregister_M As tbl_BehandlingsSerie_Takstregister_MDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_BehandlingsSerie_Takstregister_M = CType(Me.Table,tbl_BehandlingsSerie_Takstregister_MDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister_M.MTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MType' in table 'tbl_BehandlingsSerie_Takstregister_M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister_M.MTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Beskrivelse() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie_Takstregister_M.BeskrivelseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Beskrivelse' in table 'tbl_BehandlingsSerie_Takstregister_M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie_Takstregister_M.BeskrivelseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMTypeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister_M.MTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeskrivelseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie_Takstregister_M.BeskrivelseColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_BehandlingsSerie_Takstregister_MRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_BehandlingsSerie_Takstregister_MRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_BehandlingsSerie_Takstregister_MRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_BehandlingsSerie_Takstregister_MRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class FraDatoerGruppertDataTable
        Inherits Global.System.Data.TypedTableBase(Of FraDatoerGruppertRow)
        
        Private columnFraDato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FraDatoerGruppert"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FraDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFraDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FraDatoerGruppertRow
            Get
                Return CType(Me.Rows(index),FraDatoerGruppertRow)
            End Get
        End Property
        
        Public Event FraDatoerGruppertRowChanging As FraDatoerGruppertRowChangeEventHandler
        
        Public Event FraDatoerGruppertRowChanged As FraDatoerGruppertRowChangeEventHandler
        
        Public Event FraDatoerGruppertRowDeleting As FraDatoerGruppertRowChangeEventHandler
        
        Public Event FraDatoerGruppertRowDeleted As FraDatoerGruppertRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFraDatoerGruppertRow(ByVal row As FraDatoerGruppertRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FraDatoerGruppertDataTable = CType(MyBase.Clone,FraDatoerGruppertDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FraDatoerGruppertDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFraDato = MyBase.Columns("FraDato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFraDato = New Global.System.Data.DataColumn("FraDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFraDato)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFraDatoerGruppertRow() As FraDatoerGruppertRow
            Return CType(Me.NewRow,FraDatoerGruppertRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FraDatoerGruppertRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FraDatoerGruppertRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FraDatoerGruppertRowChanged(Me, New FraDatoerGruppertRowChangeEvent(CType(e.Row,FraDatoerGruppertRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FraDatoerGruppertRowChanging(Me, New FraDatoerGruppertRowChangeEvent(CType(e.Row,FraDatoerGruppertRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FraDatoerGruppertRowDeleted(Me, New FraDatoerGruppertRowChangeEvent(CType(e.Row,FraDatoerGruppertRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FraDatoerGruppertRowDeleting(Me, New FraDatoerGruppertRowChangeEvent(CType(e.Row,FraDatoerGruppertRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFraDatoerGruppertRow(ByVal row As FraDatoerGruppertRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FraDatoerGruppertRow
        Inherits Global.System.Data.DataRow
        
        Private tableFraDatoerGruppert As FraDatoerGruppertDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFraDatoerGruppert = CType(Me.Table,FraDatoerGruppertDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FraDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFraDatoerGruppert.FraDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FraDato' in table 'FraDatoerGruppert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFraDatoerGruppert.FraDatoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class FraDatoerGruppertRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FraDatoerGruppertRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FraDatoerGruppertRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FraDatoerGruppertRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub tbl_BehandlingsSerie_TakstregisterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_BehandlingsSerie_TakstregisterRowChangeEvent)
    
    Public Delegate Sub tbl_BehandlingsSerie_Takstregister_MRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_BehandlingsSerie_Takstregister_MRowChangeEvent)
    
    Public Delegate Sub FraDatoerGruppertRowChangeEventHandler(ByVal sender As Object, ByVal e As FraDatoerGruppertRowChangeEvent)
End Class
