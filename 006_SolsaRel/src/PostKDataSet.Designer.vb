Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PostKDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Friend Class PostKDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Landskoder As tbl_LandskoderDataTable
    
    Private tabletbl_Poststeder As tbl_PoststederDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_Landskoder() As tbl_LandskoderDataTable
        Get
            Return Me.tabletbl_Landskoder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_Poststeder() As tbl_PoststederDataTable
        Get
            Return Me.tabletbl_Poststeder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PostKDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PostKDataSet.xsd"
        Me.EnforceConstraints = true
        Me.tabletbl_Landskoder = New tbl_LandskoderDataTable()
        MyBase.Tables.Add(Me.tabletbl_Landskoder)
        Me.tabletbl_Poststeder = New tbl_PoststederDataTable()
        MyBase.Tables.Add(Me.tabletbl_Poststeder)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tbl_LandskoderDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_LandskoderRow)
        
        Private columnLandsKode As Global.System.Data.DataColumn
        
        Private columnLand As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Landskoder"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LandsKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandsKode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_LandskoderRow
            Get
                Return CType(Me.Rows(index),tbl_LandskoderRow)
            End Get
        End Property
        
        Public Event tbl_LandskoderRowChanging As tbl_LandskoderRowChangeEventHandler
        
        Public Event tbl_LandskoderRowChanged As tbl_LandskoderRowChangeEventHandler
        
        Public Event tbl_LandskoderRowDeleting As tbl_LandskoderRowChangeEventHandler
        
        Public Event tbl_LandskoderRowDeleted As tbl_LandskoderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_LandskoderRow(ByVal row As tbl_LandskoderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLandsKode(ByVal LandsKode As String) As tbl_LandskoderRow
            Return CType(Me.Rows.Find(New Object() {LandsKode}),tbl_LandskoderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_LandskoderDataTable = CType(MyBase.Clone,tbl_LandskoderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_LandskoderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLandsKode = MyBase.Columns("LandsKode")
            Me.columnLand = MyBase.Columns("Land")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLandsKode = New Global.System.Data.DataColumn("LandsKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandsKode)
            Me.columnLand = New Global.System.Data.DataColumn("Land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLandsKode}, true))
            Me.columnLandsKode.AllowDBNull = false
            Me.columnLandsKode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_LandskoderRow() As tbl_LandskoderRow
            Return CType(Me.NewRow,tbl_LandskoderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_LandskoderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_LandskoderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_LandskoderRowChanged(Me, New tbl_LandskoderRowChangeEvent(CType(e.Row,tbl_LandskoderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_LandskoderRowChanging(Me, New tbl_LandskoderRowChangeEvent(CType(e.Row,tbl_LandskoderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_LandskoderRowDeleted(Me, New tbl_LandskoderRowChangeEvent(CType(e.Row,tbl_LandskoderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_LandskoderRowDeleting(Me, New tbl_LandskoderRowChangeEvent(CType(e.Row,tbl_LandskoderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_LandskoderRow(ByVal row As tbl_LandskoderRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_LandskoderRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Landskoder As tbl_LandskoderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Landskoder = CType(Me.Table,tbl_LandskoderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LandsKode() As String
            Get
                Return CType(Me(Me.tabletbl_Landskoder.LandsKodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_Landskoder.LandsKodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Land() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Landskoder.LandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Land' in table 'tbl_Landskoder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Landskoder.LandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLandNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Landskoder.LandColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_LandskoderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_LandskoderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_LandskoderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_LandskoderRow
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
    Partial Public Class tbl_PoststederDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_PoststederRow)
        
        Private columnPostnr As Global.System.Data.DataColumn
        
        Private columnPoststed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Poststeder"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoststedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoststed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_PoststederRow
            Get
                Return CType(Me.Rows(index),tbl_PoststederRow)
            End Get
        End Property
        
        Public Event tbl_PoststederRowChanging As tbl_PoststederRowChangeEventHandler
        
        Public Event tbl_PoststederRowChanged As tbl_PoststederRowChangeEventHandler
        
        Public Event tbl_PoststederRowDeleting As tbl_PoststederRowChangeEventHandler
        
        Public Event tbl_PoststederRowDeleted As tbl_PoststederRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_PoststederRow(ByVal row As tbl_PoststederRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPostnr(ByVal Postnr As String) As tbl_PoststederRow
            Return CType(Me.Rows.Find(New Object() {Postnr}),tbl_PoststederRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_PoststederDataTable = CType(MyBase.Clone,tbl_PoststederDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_PoststederDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPostnr = MyBase.Columns("Postnr")
            Me.columnPoststed = MyBase.Columns("Poststed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPostnr = New Global.System.Data.DataColumn("Postnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostnr)
            Me.columnPoststed = New Global.System.Data.DataColumn("Poststed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoststed)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPostnr}, true))
            Me.columnPostnr.AllowDBNull = false
            Me.columnPostnr.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_PoststederRow() As tbl_PoststederRow
            Return CType(Me.NewRow,tbl_PoststederRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_PoststederRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_PoststederRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_PoststederRowChanged(Me, New tbl_PoststederRowChangeEvent(CType(e.Row,tbl_PoststederRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_PoststederRowChanging(Me, New tbl_PoststederRowChangeEvent(CType(e.Row,tbl_PoststederRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_PoststederRowDeleted(Me, New tbl_PoststederRowChangeEvent(CType(e.Row,tbl_PoststederRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_PoststederRowDeleting(Me, New tbl_PoststederRowChangeEvent(CType(e.Row,tbl_PoststederRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_PoststederRow(ByVal row As tbl_PoststederRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_PoststederRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Poststeder As tbl_PoststederDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Poststeder = CType(Me.Table,tbl_PoststederDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poststed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Poststeder.PoststedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poststed' in table 'tbl_Poststeder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Poststeder.PoststedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoststedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Poststeder.PoststedColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_PoststederRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_PoststederRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_PoststederRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_PoststederRow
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
    
    Public Delegate Sub tbl_LandskoderRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_LandskoderRowChangeEvent)
    
    Public Delegate Sub tbl_PoststederRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_PoststederRowChangeEvent)
End Class
