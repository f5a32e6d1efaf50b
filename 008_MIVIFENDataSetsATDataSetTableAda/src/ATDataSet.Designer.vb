Option Strict Off
Option Explicit On

Namespace Global.MIVIFEN.DataSets

    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.Xml.Serialization.XmlRootAttribute("ATDataSet"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class ATDataSet
        Inherits Global.System.Data.DataSet
    
        Private tableNokkeltall As NokkeltallDataTable
    
        Private tableBehandlinger As BehandlingerDataTable
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nokkeltall() As NokkeltallDataTable
            Get
                Return Me.tableNokkeltall
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Behandlinger() As BehandlingerDataTable
            Get
                Return Me.tableBehandlinger
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "ATDataSet"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/ATDataSet.xsd"
            Me.EnforceConstraints = true
            Me.tableNokkeltall = New NokkeltallDataTable()
            MyBase.Tables.Add(Me.tableNokkeltall)
            Me.tableBehandlinger = New BehandlingerDataTable()
            MyBase.Tables.Add(Me.tableBehandlinger)
        End Sub
    
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable()>  _
        Partial Public Class NokkeltallDataTable
            Inherits Global.System.Data.TypedTableBase(Of NokkeltallRow)
        
            Private columnPasientID As Global.System.Data.DataColumn
        
            Private columnFødselsdato As Global.System.Data.DataColumn
        
            Private columnKjønn As Global.System.Data.DataColumn
        
            Private columnKommuneNr As Global.System.Data.DataColumn
        
            Private columnSykemeldtUnderBehandling As Global.System.Data.DataColumn
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Nokkeltall"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PasientIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPasientID
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FødselsdatoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFødselsdato
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KjønnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKjønn
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KommuneNrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKommuneNr
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SykemeldtUnderBehandlingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSykemeldtUnderBehandling
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As NokkeltallRow
                Get
                    Return CType(Me.Rows(index),NokkeltallRow)
                End Get
            End Property
        
            Public Event NokkeltallRowChanging As NokkeltallRowChangeEventHandler
        
            Public Event NokkeltallRowChanged As NokkeltallRowChangeEventHandler
        
            Public Event NokkeltallRowDeleting As NokkeltallRowChangeEventHandler
        
            Public Event NokkeltallRowDeleted As NokkeltallRowChangeEventHandler
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddNokkeltallRow(ByVal row As NokkeltallRow)
                Me.Rows.Add(row)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As NokkeltallDataTable = CType(MyBase.Clone,NokkeltallDataTable)
                cln.InitVars
                Return cln
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New NokkeltallDataTable()
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnPasientID = MyBase.Columns("PasientID")
                Me.columnFødselsdato = MyBase.Columns("Fødselsdato")
                Me.columnKjønn = MyBase.Columns("Kjønn")
                Me.columnKommuneNr = MyBase.Columns("KommuneNr")
                Me.columnSykemeldtUnderBehandling = MyBase.Columns("SykemeldtUnderBehandling")
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnPasientID = New Global.System.Data.DataColumn("PasientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPasientID)
                Me.columnFødselsdato = New Global.System.Data.DataColumn("Fødselsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFødselsdato)
                Me.columnKjønn = New Global.System.Data.DataColumn("Kjønn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKjønn)
                Me.columnKommuneNr = New Global.System.Data.DataColumn("KommuneNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKommuneNr)
                Me.columnSykemeldtUnderBehandling = New Global.System.Data.DataColumn("SykemeldtUnderBehandling", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSykemeldtUnderBehandling)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewNokkeltallRow() As NokkeltallRow
                Return CType(Me.NewRow,NokkeltallRow)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New NokkeltallRow(builder)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(NokkeltallRow)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent NokkeltallRowChanged(Me, New NokkeltallRowChangeEvent(CType(e.Row,NokkeltallRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent NokkeltallRowChanging(Me, New NokkeltallRowChangeEvent(CType(e.Row,NokkeltallRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent NokkeltallRowDeleted(Me, New NokkeltallRowChangeEvent(CType(e.Row,NokkeltallRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent NokkeltallRowDeleting(Me, New NokkeltallRowChangeEvent(CType(e.Row,NokkeltallRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveNokkeltallRow(ByVal row As NokkeltallRow)
                Me.Rows.Remove(row)
            End Sub
        End Class
    
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class NokkeltallRow
            Inherits Global.System.Data.DataRow
        
            Private tableNokkeltall As NokkeltallDataTable
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableNokkeltall = CType(Me.Table,NokkeltallDataTable)
            End Sub
        End Class
    
        '''<summary>
        '''Row event argument class
        '''</summary>
        Public Class NokkeltallRowChangeEvent
            Inherits Global.System.EventArgs
        
            Private eventRow As NokkeltallRow
        
            Private eventAction As Global.System.Data.DataRowAction
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As NokkeltallRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As NokkeltallRow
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
        Partial Public Class BehandlingerDataTable
            Inherits Global.System.Data.TypedTableBase(Of BehandlingerRow)
        
            Private columnBehandlingsDato As Global.System.Data.DataColumn
        
            Private columnBehandlingsKlokke As Global.System.Data.DataColumn
        
            Private columnBehandlingsTid As Global.System.Data.DataColumn
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Behandlinger"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property BehandlingsDatoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBehandlingsDato
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property BehandlingsKlokkeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBehandlingsKlokke
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property BehandlingsTidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBehandlingsTid
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BehandlingerRow
                Get
                    Return CType(Me.Rows(index),BehandlingerRow)
                End Get
            End Property
        
            Public Event BehandlingerRowChanging As BehandlingerRowChangeEventHandler
        
            Public Event BehandlingerRowChanged As BehandlingerRowChangeEventHandler
        
            Public Event BehandlingerRowDeleting As BehandlingerRowChangeEventHandler
        
            Public Event BehandlingerRowDeleted As BehandlingerRowChangeEventHandler
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddBehandlingerRow(ByVal row As BehandlingerRow)
                Me.Rows.Add(row)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As BehandlingerDataTable = CType(MyBase.Clone,BehandlingerDataTable)
                cln.InitVars
                Return cln
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BehandlingerDataTable()
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnBehandlingsDato = MyBase.Columns("BehandlingsDato")
                Me.columnBehandlingsKlokke = MyBase.Columns("BehandlingsKlokke")
                Me.columnBehandlingsTid = MyBase.Columns("BehandlingsTid")
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnBehandlingsDato = New Global.System.Data.DataColumn("BehandlingsDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBehandlingsDato)
                Me.columnBehandlingsKlokke = New Global.System.Data.DataColumn("BehandlingsKlokke", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBehandlingsKlokke)
                Me.columnBehandlingsTid = New Global.System.Data.DataColumn("BehandlingsTid", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBehandlingsTid)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewBehandlingerRow() As BehandlingerRow
                Return CType(Me.NewRow,BehandlingerRow)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BehandlingerRow(builder)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BehandlingerRow)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent BehandlingerRowChanged(Me, New BehandlingerRowChangeEvent(CType(e.Row,BehandlingerRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent BehandlingerRowChanging(Me, New BehandlingerRowChangeEvent(CType(e.Row,BehandlingerRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent BehandlingerRowDeleted(Me, New BehandlingerRowChangeEvent(CType(e.Row,BehandlingerRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent BehandlingerRowDeleting(Me, New BehandlingerRowChangeEvent(CType(e.Row,BehandlingerRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveBehandlingerRow(ByVal row As BehandlingerRow)
                Me.Rows.Remove(row)
            End Sub
        End Class
    
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BehandlingerRow
            Inherits Global.System.Data.DataRow
        
            Private tableBehandlinger As BehandlingerDataTable
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableBehandlinger = CType(Me.Table,BehandlingerDataTable)
            End Sub
        End Class
    
        '''<summary>
        '''Row event argument class
        '''</summary>
        Public Class BehandlingerRowChangeEvent
            Inherits Global.System.EventArgs
        
            Private eventRow As BehandlingerRow
        
            Private eventAction As Global.System.Data.DataRowAction
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As BehandlingerRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As BehandlingerRow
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
    
        Public Delegate Sub NokkeltallRowChangeEventHandler(ByVal sender As Object, ByVal e As NokkeltallRowChangeEvent)
    
        Public Delegate Sub BehandlingerRowChangeEventHandler(ByVal sender As Object, ByVal e As BehandlingerRowChangeEvent)
    End Class

End Namespace
