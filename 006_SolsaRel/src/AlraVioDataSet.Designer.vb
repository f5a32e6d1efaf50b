Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AlraVioDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Friend Class AlraVioDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Terapeuter As tbl_TerapeuterDataTable
    
    Private tabletbl_Pasienter As tbl_PasienterDataTable
    
    Private tabletbl_ExorPrograms As tbl_ExorProgramsDataTable
    
    Private relationtbl_Pasienter_tbl_ExorPrograms As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_Terapeuter() As tbl_TerapeuterDataTable
        Get
            Return Me.tabletbl_Terapeuter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_Pasienter() As tbl_PasienterDataTable
        Get
            Return Me.tabletbl_Pasienter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_ExorPrograms() As tbl_ExorProgramsDataTable
        Get
            Return Me.tabletbl_ExorPrograms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AlraVioDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AlraVioDataSet.xsd"
        Me.EnforceConstraints = true
        Me.tabletbl_Terapeuter = New tbl_TerapeuterDataTable()
        MyBase.Tables.Add(Me.tabletbl_Terapeuter)
        Me.tabletbl_Pasienter = New tbl_PasienterDataTable()
        MyBase.Tables.Add(Me.tabletbl_Pasienter)
        Me.tabletbl_ExorPrograms = New tbl_ExorProgramsDataTable()
        MyBase.Tables.Add(Me.tabletbl_ExorPrograms)
        Me.relationtbl_Pasienter_tbl_ExorPrograms = New Global.System.Data.DataRelation("tbl_Pasienter_tbl_ExorPrograms", New Global.System.Data.DataColumn() {Me.tabletbl_Pasienter.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_ExorPrograms.PasientIDColumn}, false)
        Me.Relations.Add(Me.relationtbl_Pasienter_tbl_ExorPrograms)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tbl_TerapeuterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_TerapeuterRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNavn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Terapeuter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_TerapeuterRow
            Get
                Return CType(Me.Rows(index),tbl_TerapeuterRow)
            End Get
        End Property
        
        Public Event tbl_TerapeuterRowChanging As tbl_TerapeuterRowChangeEventHandler
        
        Public Event tbl_TerapeuterRowChanged As tbl_TerapeuterRowChangeEventHandler
        
        Public Event tbl_TerapeuterRowDeleting As tbl_TerapeuterRowChangeEventHandler
        
        Public Event tbl_TerapeuterRowDeleted As tbl_TerapeuterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_TerapeuterRow(ByVal row As tbl_TerapeuterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_TerapeuterRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_TerapeuterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_TerapeuterDataTable = CType(MyBase.Clone,tbl_TerapeuterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_TerapeuterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNavn = MyBase.Columns("Navn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNavn = New Global.System.Data.DataColumn("Navn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_TerapeuterRow() As tbl_TerapeuterRow
            Return CType(Me.NewRow,tbl_TerapeuterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_TerapeuterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_TerapeuterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_TerapeuterRowChanged(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_TerapeuterRowChanging(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_TerapeuterRowDeleted(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_TerapeuterRowDeleting(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_TerapeuterRow(ByVal row As tbl_TerapeuterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_TerapeuterRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Terapeuter As tbl_TerapeuterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Terapeuter = CType(Me.Table,tbl_TerapeuterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Terapeuter.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Navn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.NavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Navn' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.NavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.NavnColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_TerapeuterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_TerapeuterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_TerapeuterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_TerapeuterRow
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
    Partial Public Class tbl_PasienterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_PasienterRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNavn As Global.System.Data.DataColumn
        
        Private columnAdresse As Global.System.Data.DataColumn
        
        Private columnAdresse2 As Global.System.Data.DataColumn
        
        Private columnPostnrID As Global.System.Data.DataColumn
        
        Private columnFødselsdato As Global.System.Data.DataColumn
        
        Private columnTlfJobb As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnMobil As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnGUIDnr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Pasienter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostnrIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostnrID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FødselsdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFødselsdato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TlfJobbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTlfJobb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUIDnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUIDnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_PasienterRow
            Get
                Return CType(Me.Rows(index),tbl_PasienterRow)
            End Get
        End Property
        
        Public Event tbl_PasienterRowChanging As tbl_PasienterRowChangeEventHandler
        
        Public Event tbl_PasienterRowChanged As tbl_PasienterRowChangeEventHandler
        
        Public Event tbl_PasienterRowDeleting As tbl_PasienterRowChangeEventHandler
        
        Public Event tbl_PasienterRowDeleted As tbl_PasienterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_PasienterRow(ByVal row As tbl_PasienterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_PasienterRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_PasienterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_PasienterDataTable = CType(MyBase.Clone,tbl_PasienterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_PasienterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNavn = MyBase.Columns("Navn")
            Me.columnAdresse = MyBase.Columns("Adresse")
            Me.columnAdresse2 = MyBase.Columns("Adresse2")
            Me.columnPostnrID = MyBase.Columns("PostnrID")
            Me.columnFødselsdato = MyBase.Columns("Fødselsdato")
            Me.columnTlfJobb = MyBase.Columns("TlfJobb")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnMobil = MyBase.Columns("Mobil")
            Me.columnemail = MyBase.Columns("email")
            Me.columnGUIDnr = MyBase.Columns("GUIDnr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNavn = New Global.System.Data.DataColumn("Navn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavn)
            Me.columnAdresse = New Global.System.Data.DataColumn("Adresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse)
            Me.columnAdresse2 = New Global.System.Data.DataColumn("Adresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse2)
            Me.columnPostnrID = New Global.System.Data.DataColumn("PostnrID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostnrID)
            Me.columnFødselsdato = New Global.System.Data.DataColumn("Fødselsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFødselsdato)
            Me.columnTlfJobb = New Global.System.Data.DataColumn("TlfJobb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTlfJobb)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnMobil = New Global.System.Data.DataColumn("Mobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobil)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnGUIDnr = New Global.System.Data.DataColumn("GUIDnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUIDnr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_PasienterRow() As tbl_PasienterRow
            Return CType(Me.NewRow,tbl_PasienterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_PasienterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_PasienterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_PasienterRowChanged(Me, New tbl_PasienterRowChangeEvent(CType(e.Row,tbl_PasienterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_PasienterRowChanging(Me, New tbl_PasienterRowChangeEvent(CType(e.Row,tbl_PasienterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_PasienterRowDeleted(Me, New tbl_PasienterRowChangeEvent(CType(e.Row,tbl_PasienterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_PasienterRowDeleting(Me, New tbl_PasienterRowChangeEvent(CType(e.Row,tbl_PasienterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_PasienterRow(ByVal row As tbl_PasienterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_PasienterRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Pasienter As tbl_PasienterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Pasienter = CType(Me.Table,tbl_PasienterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Pasienter.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Pasienter.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Navn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.NavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Navn' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.NavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresse() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.AdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adresse' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.AdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.Adresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adresse2' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.Adresse2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostnrID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.PostnrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostnrID' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.PostnrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fødselsdato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.FødselsdatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fødselsdato' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.FødselsdatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TlfJobb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.TlfJobbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TlfJobb' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.TlfJobbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mobil() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.MobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mobil' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.MobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUIDnr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.GUIDnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUIDnr' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.GUIDnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.NavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.AdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresse2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.Adresse2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostnrIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.PostnrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFødselsdatoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.FødselsdatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTlfJobbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.TlfJobbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobilNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.MobilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUIDnrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.GUIDnrColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_PasienterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_PasienterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_PasienterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_PasienterRow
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
    Partial Public Class tbl_ExorProgramsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ExorProgramsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPasientID As Global.System.Data.DataColumn
        
        Private columnExorID As Global.System.Data.DataColumn
        
        Private columnProgramName As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_ExorPrograms"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgramNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_ExorProgramsRow
            Get
                Return CType(Me.Rows(index),tbl_ExorProgramsRow)
            End Get
        End Property
        
        Public Event tbl_ExorProgramsRowChanging As tbl_ExorProgramsRowChangeEventHandler
        
        Public Event tbl_ExorProgramsRowChanged As tbl_ExorProgramsRowChangeEventHandler
        
        Public Event tbl_ExorProgramsRowDeleting As tbl_ExorProgramsRowChangeEventHandler
        
        Public Event tbl_ExorProgramsRowDeleted As tbl_ExorProgramsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_ExorProgramsRow(ByVal row As tbl_ExorProgramsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPasientIDExorID(ByVal PasientID As Integer, ByVal ExorID As String) As tbl_ExorProgramsRow
            Return CType(Me.Rows.Find(New Object() {PasientID, ExorID}),tbl_ExorProgramsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_ExorProgramsDataTable = CType(MyBase.Clone,tbl_ExorProgramsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ExorProgramsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPasientID = MyBase.Columns("PasientID")
            Me.columnExorID = MyBase.Columns("ExorID")
            Me.columnProgramName = MyBase.Columns("ProgramName")
            Me.columnRegDate = MyBase.Columns("RegDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPasientID = New Global.System.Data.DataColumn("PasientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasientID)
            Me.columnExorID = New Global.System.Data.DataColumn("ExorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExorID)
            Me.columnProgramName = New Global.System.Data.DataColumn("ProgramName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramName)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPasientID, Me.columnExorID}, true))
            Me.columnPasientID.AllowDBNull = false
            Me.columnExorID.AllowDBNull = false
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_ExorProgramsRow() As tbl_ExorProgramsRow
            Return CType(Me.NewRow,tbl_ExorProgramsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_ExorProgramsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_ExorProgramsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_ExorProgramsRowChanged(Me, New tbl_ExorProgramsRowChangeEvent(CType(e.Row,tbl_ExorProgramsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_ExorProgramsRowChanging(Me, New tbl_ExorProgramsRowChangeEvent(CType(e.Row,tbl_ExorProgramsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_ExorProgramsRowDeleted(Me, New tbl_ExorProgramsRowChangeEvent(CType(e.Row,tbl_ExorProgramsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_ExorProgramsRowDeleting(Me, New tbl_ExorProgramsRowChangeEvent(CType(e.Row,tbl_ExorProgramsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_ExorProgramsRow(ByVal row As tbl_ExorProgramsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_ExorProgramsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_ExorPrograms As tbl_ExorProgramsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ExorPrograms = CType(Me.Table,tbl_ExorProgramsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ExorPrograms.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'tbl_ExorPrograms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ExorPrograms.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PasientID() As Integer
            Get
                Return CType(Me(Me.tabletbl_ExorPrograms.PasientIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_ExorPrograms.PasientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExorID() As String
            Get
                Return CType(Me(Me.tabletbl_ExorPrograms.ExorIDColumn),String)
            End Get
            Set
                Me(Me.tabletbl_ExorPrograms.ExorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgramName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ExorPrograms.ProgramNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProgramName' in table 'tbl_ExorPrograms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ExorPrograms.ProgramNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ExorPrograms.RegDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'tbl_ExorPrograms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ExorPrograms.RegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgramNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ExorPrograms.ProgramNameColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_ExorProgramsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_ExorProgramsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_ExorProgramsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_ExorProgramsRow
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
    
    Public Delegate Sub tbl_TerapeuterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_TerapeuterRowChangeEvent)
    
    Public Delegate Sub tbl_PasienterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_PasienterRowChangeEvent)
    
    Public Delegate Sub tbl_ExorProgramsRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_ExorProgramsRowChangeEvent)
End Class
