Option Strict Off
Option Explicit On

Partial Friend Class EpikriseDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Friend Class tbl_EpikriseDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_EpikriseRow)
        
        Private columnSerieID As Global.System.Data.DataColumn
        
        Private columnAnamneseID As Global.System.Data.DataColumn
        
        Private columnSykehistorieID As Global.System.Data.DataColumn
        
        Private columnTerapeutID As Global.System.Data.DataColumn
        
        Private columnMsgId As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnStatus_presens As Global.System.Data.DataColumn
        
        Private columnMålsetting As Global.System.Data.DataColumn
        
        Private columnBehandlingsrapport As Global.System.Data.DataColumn
        
        Private columnStatusEtterBehandling As Global.System.Data.DataColumn
        
        Private columnMåloppfylling As Global.System.Data.DataColumn
        
        Private columnMerknad As Global.System.Data.DataColumn
        
        Private columnAnamnese As Global.System.Data.DataColumn
        
        Private columnSykehistorie As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Epikrise"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnamneseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnamneseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykehistorieIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykehistorieID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TerapeutIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerapeutID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MsgIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status_presensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus_presens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MålsettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMålsetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehandlingsrapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehandlingsrapport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusEtterBehandlingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusEtterBehandling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MåloppfyllingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMåloppfylling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MerknadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerknad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnamneseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnamnese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykehistorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykehistorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_EpikriseRow
            Get
                Return CType(Me.Rows(index),tbl_EpikriseRow)
            End Get
        End Property
        
        Public Event tbl_EpikriseRowChanging As tbl_EpikriseRowChangeEventHandler
        
        Public Event tbl_EpikriseRowChanged As tbl_EpikriseRowChangeEventHandler
        
        Public Event tbl_EpikriseRowDeleting As tbl_EpikriseRowChangeEventHandler
        
        Public Event tbl_EpikriseRowDeleted As tbl_EpikriseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_EpikriseRow(ByVal row As tbl_EpikriseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySerieID(ByVal SerieID As Integer) As tbl_EpikriseRow
            Return CType(Me.Rows.Find(New Object() {SerieID}),tbl_EpikriseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_EpikriseDataTable = CType(MyBase.Clone,tbl_EpikriseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_EpikriseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSerieID = MyBase.Columns("SerieID")
            Me.columnAnamneseID = MyBase.Columns("AnamneseID")
            Me.columnSykehistorieID = MyBase.Columns("SykehistorieID")
            Me.columnTerapeutID = MyBase.Columns("TerapeutID")
            Me.columnMsgId = MyBase.Columns("MsgId")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnStatus_presens = MyBase.Columns("Status_presens")
            Me.columnMålsetting = MyBase.Columns("Målsetting")
            Me.columnBehandlingsrapport = MyBase.Columns("Behandlingsrapport")
            Me.columnStatusEtterBehandling = MyBase.Columns("StatusEtterBehandling")
            Me.columnMåloppfylling = MyBase.Columns("Måloppfylling")
            Me.columnMerknad = MyBase.Columns("Merknad")
            Me.columnAnamnese = MyBase.Columns("Anamnese")
            Me.columnSykehistorie = MyBase.Columns("Sykehistorie")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSerieID = New Global.System.Data.DataColumn("SerieID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieID)
            Me.columnAnamneseID = New Global.System.Data.DataColumn("AnamneseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnamneseID)
            Me.columnSykehistorieID = New Global.System.Data.DataColumn("SykehistorieID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykehistorieID)
            Me.columnTerapeutID = New Global.System.Data.DataColumn("TerapeutID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerapeutID)
            Me.columnMsgId = New Global.System.Data.DataColumn("MsgId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgId)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStatus_presens = New Global.System.Data.DataColumn("Status_presens", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus_presens)
            Me.columnMålsetting = New Global.System.Data.DataColumn("Målsetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMålsetting)
            Me.columnBehandlingsrapport = New Global.System.Data.DataColumn("Behandlingsrapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehandlingsrapport)
            Me.columnStatusEtterBehandling = New Global.System.Data.DataColumn("StatusEtterBehandling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusEtterBehandling)
            Me.columnMåloppfylling = New Global.System.Data.DataColumn("Måloppfylling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMåloppfylling)
            Me.columnMerknad = New Global.System.Data.DataColumn("Merknad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerknad)
            Me.columnAnamnese = New Global.System.Data.DataColumn("Anamnese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnamnese)
            Me.columnSykehistorie = New Global.System.Data.DataColumn("Sykehistorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykehistorie)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerieID}, true))
            Me.columnSerieID.AllowDBNull = false
            Me.columnSerieID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_EpikriseRow() As tbl_EpikriseRow
            Return CType(Me.NewRow,tbl_EpikriseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_EpikriseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_EpikriseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_EpikriseRowChanged(Me, New tbl_EpikriseRowChangeEvent(CType(e.Row,tbl_EpikriseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_EpikriseRowChanging(Me, New tbl_EpikriseRowChangeEvent(CType(e.Row,tbl_EpikriseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_EpikriseRowDeleted(Me, New tbl_EpikriseRowChangeEvent(CType(e.Row,tbl_EpikriseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_EpikriseRowDeleting(Me, New tbl_EpikriseRowChangeEvent(CType(e.Row,tbl_EpikriseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_EpikriseRow(ByVal row As tbl_EpikriseRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_EpikriseRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Epikrise As tbl_EpikriseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Epikrise = CType(Me.Table,tbl_EpikriseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnamneseID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.AnamneseIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnamneseID' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.AnamneseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SykehistorieID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.SykehistorieIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SykehistorieID' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.SykehistorieIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TerapeutID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.TerapeutIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerapeutID' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.TerapeutIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MsgId() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.MsgIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgId' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.MsgIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status_presens() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.Status_presensColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status_presens' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.Status_presensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Målsetting() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.MålsettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Målsetting' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.MålsettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Behandlingsrapport() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.BehandlingsrapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Behandlingsrapport' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.BehandlingsrapportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusEtterBehandling() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.StatusEtterBehandlingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusEtterBehandling' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.StatusEtterBehandlingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Måloppfylling() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.MåloppfyllingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Måloppfylling' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.MåloppfyllingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Merknad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.MerknadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Merknad' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.MerknadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anamnese() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.AnamneseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anamnese' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.AnamneseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sykehistorie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Epikrise.SykehistorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sykehistorie' in table 'tbl_Epikrise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Epikrise.SykehistorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnamneseIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.AnamneseIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSykehistorieIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.SykehistorieIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerapeutIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.TerapeutIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsgIdNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.MsgIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus_presensNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.Status_presensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMålsettingNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.MålsettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBehandlingsrapportNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.BehandlingsrapportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusEtterBehandlingNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.StatusEtterBehandlingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMåloppfyllingNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.MåloppfyllingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMerknadNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.MerknadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnamneseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.AnamneseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSykehistorieNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise.SykehistorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbl_BehandlingsSerieRow() As tbl_BehandlingsSerieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tbl_BehandlingsSerie_tbl_Epikrise")),tbl_BehandlingsSerieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tbl_BehandlingsSerie_tbl_Epikrise"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_EpikriseRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_EpikriseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_EpikriseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_EpikriseRow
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
    Partial Friend Class tbl_Epikrise_TiltaksplanDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_Epikrise_TiltaksplanRow)
        
        Private columnSerieID As Global.System.Data.DataColumn
        
        Private columnTiltakskode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Epikrise Tiltaksplan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TiltakskodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiltakskode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_Epikrise_TiltaksplanRow
            Get
                Return CType(Me.Rows(index),tbl_Epikrise_TiltaksplanRow)
            End Get
        End Property
        
        Public Event tbl_Epikrise_TiltaksplanRowChanging As tbl_Epikrise_TiltaksplanRowChangeEventHandler
        
        Public Event tbl_Epikrise_TiltaksplanRowChanged As tbl_Epikrise_TiltaksplanRowChangeEventHandler
        
        Public Event tbl_Epikrise_TiltaksplanRowDeleting As tbl_Epikrise_TiltaksplanRowChangeEventHandler
        
        Public Event tbl_Epikrise_TiltaksplanRowDeleted As tbl_Epikrise_TiltaksplanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_Epikrise_TiltaksplanRow(ByVal row As tbl_Epikrise_TiltaksplanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_Epikrise_TiltaksplanDataTable = CType(MyBase.Clone,tbl_Epikrise_TiltaksplanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_Epikrise_TiltaksplanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSerieID = MyBase.Columns("SerieID")
            Me.columnTiltakskode = MyBase.Columns("Tiltakskode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSerieID = New Global.System.Data.DataColumn("SerieID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieID)
            Me.columnTiltakskode = New Global.System.Data.DataColumn("Tiltakskode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiltakskode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_Epikrise_TiltaksplanRow() As tbl_Epikrise_TiltaksplanRow
            Return CType(Me.NewRow,tbl_Epikrise_TiltaksplanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_Epikrise_TiltaksplanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_Epikrise_TiltaksplanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_Epikrise_TiltaksplanRowChanged(Me, New tbl_Epikrise_TiltaksplanRowChangeEvent(CType(e.Row,tbl_Epikrise_TiltaksplanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_Epikrise_TiltaksplanRowChanging(Me, New tbl_Epikrise_TiltaksplanRowChangeEvent(CType(e.Row,tbl_Epikrise_TiltaksplanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_Epikrise_TiltaksplanRowDeleted(Me, New tbl_Epikrise_TiltaksplanRowChangeEvent(CType(e.Row,tbl_Epikrise_TiltaksplanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_Epikrise_TiltaksplanRowDeleting(Me, New tbl_Epikrise_TiltaksplanRowChangeEvent(CType(e.Row,tbl_Epikrise_TiltaksplanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_Epikrise_TiltaksplanRow(ByVal row As tbl_Epikrise_TiltaksplanRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_Epikrise_TiltaksplanRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Epikrise_Tiltaksplan As tbl_Epikrise_TiltaksplanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Epikrise_Tiltaksplan = CType(Me.Table,tbl_Epikrise_TiltaksplanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiltakskodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Epikrise_Tiltaksplan.TiltakskodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Gettbl_TiltakRows() As tbl_TiltakRow()
            If (Me.Table.ChildRelations("tbl_Epikrise Tiltaksplan_tbl_Tiltak") Is Nothing) Then
                Return New tbl_TiltakRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbl_Epikrise Tiltaksplan_tbl_Tiltak")),tbl_TiltakRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_Epikrise_TiltaksplanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_Epikrise_TiltaksplanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_Epikrise_TiltaksplanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_Epikrise_TiltaksplanRow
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
    Partial Friend Class tbl_Pasienter_AnamneseJournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_Pasienter_AnamneseJournalRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        Private columnNotater As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Pasienter_AnamneseJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotaterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotater
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_Pasienter_AnamneseJournalRow
            Get
                Return CType(Me.Rows(index),tbl_Pasienter_AnamneseJournalRow)
            End Get
        End Property
        
        Public Event tbl_Pasienter_AnamneseJournalRowChanging As tbl_Pasienter_AnamneseJournalRowChangeEventHandler
        
        Public Event tbl_Pasienter_AnamneseJournalRowChanged As tbl_Pasienter_AnamneseJournalRowChangeEventHandler
        
        Public Event tbl_Pasienter_AnamneseJournalRowDeleting As tbl_Pasienter_AnamneseJournalRowChangeEventHandler
        
        Public Event tbl_Pasienter_AnamneseJournalRowDeleted As tbl_Pasienter_AnamneseJournalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_Pasienter_AnamneseJournalRow(ByVal row As tbl_Pasienter_AnamneseJournalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_Pasienter_AnamneseJournalRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_Pasienter_AnamneseJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_Pasienter_AnamneseJournalDataTable = CType(MyBase.Clone,tbl_Pasienter_AnamneseJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_Pasienter_AnamneseJournalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnNotater = MyBase.Columns("Notater")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnNotater = New Global.System.Data.DataColumn("Notater", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotater)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_Pasienter_AnamneseJournalRow() As tbl_Pasienter_AnamneseJournalRow
            Return CType(Me.NewRow,tbl_Pasienter_AnamneseJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_Pasienter_AnamneseJournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_Pasienter_AnamneseJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_Pasienter_AnamneseJournalRowChanged(Me, New tbl_Pasienter_AnamneseJournalRowChangeEvent(CType(e.Row,tbl_Pasienter_AnamneseJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_Pasienter_AnamneseJournalRowChanging(Me, New tbl_Pasienter_AnamneseJournalRowChangeEvent(CType(e.Row,tbl_Pasienter_AnamneseJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_Pasienter_AnamneseJournalRowDeleted(Me, New tbl_Pasienter_AnamneseJournalRowChangeEvent(CType(e.Row,tbl_Pasienter_AnamneseJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_Pasienter_AnamneseJournalRowDeleting(Me, New tbl_Pasienter_AnamneseJournalRowChangeEvent(CType(e.Row,tbl_Pasienter_AnamneseJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_Pasienter_AnamneseJournalRow(ByVal row As tbl_Pasienter_AnamneseJournalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_Pasienter_AnamneseJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Pasienter_AnamneseJournal As tbl_Pasienter_AnamneseJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Pasienter_AnamneseJournal = CType(Me.Table,tbl_Pasienter_AnamneseJournalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Pasienter_AnamneseJournal.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Pasienter_AnamneseJournal.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notater() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_AnamneseJournal.NotaterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notater' in table 'tbl_Pasienter_AnamneseJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_AnamneseJournal.NotaterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotaterNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_AnamneseJournal.NotaterColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_Pasienter_AnamneseJournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_Pasienter_AnamneseJournalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_Pasienter_AnamneseJournalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_Pasienter_AnamneseJournalRow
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
    Partial Friend Class tbl_Pasienter_SykehistorieJournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_Pasienter_SykehistorieJournalRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        Private columnNotater As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Pasienter_SykehistorieJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotaterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotater
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_Pasienter_SykehistorieJournalRow
            Get
                Return CType(Me.Rows(index),tbl_Pasienter_SykehistorieJournalRow)
            End Get
        End Property
        
        Public Event tbl_Pasienter_SykehistorieJournalRowChanging As tbl_Pasienter_SykehistorieJournalRowChangeEventHandler
        
        Public Event tbl_Pasienter_SykehistorieJournalRowChanged As tbl_Pasienter_SykehistorieJournalRowChangeEventHandler
        
        Public Event tbl_Pasienter_SykehistorieJournalRowDeleting As tbl_Pasienter_SykehistorieJournalRowChangeEventHandler
        
        Public Event tbl_Pasienter_SykehistorieJournalRowDeleted As tbl_Pasienter_SykehistorieJournalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_Pasienter_SykehistorieJournalRow(ByVal row As tbl_Pasienter_SykehistorieJournalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_Pasienter_SykehistorieJournalRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_Pasienter_SykehistorieJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_Pasienter_SykehistorieJournalDataTable = CType(MyBase.Clone,tbl_Pasienter_SykehistorieJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_Pasienter_SykehistorieJournalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnNotater = MyBase.Columns("Notater")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnNotater = New Global.System.Data.DataColumn("Notater", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotater)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_Pasienter_SykehistorieJournalRow() As tbl_Pasienter_SykehistorieJournalRow
            Return CType(Me.NewRow,tbl_Pasienter_SykehistorieJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_Pasienter_SykehistorieJournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_Pasienter_SykehistorieJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_Pasienter_SykehistorieJournalRowChanged(Me, New tbl_Pasienter_SykehistorieJournalRowChangeEvent(CType(e.Row,tbl_Pasienter_SykehistorieJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_Pasienter_SykehistorieJournalRowChanging(Me, New tbl_Pasienter_SykehistorieJournalRowChangeEvent(CType(e.Row,tbl_Pasienter_SykehistorieJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_Pasienter_SykehistorieJournalRowDeleted(Me, New tbl_Pasienter_SykehistorieJournalRowChangeEvent(CType(e.Row,tbl_Pasienter_SykehistorieJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_Pasienter_SykehistorieJournalRowDeleting(Me, New tbl_Pasienter_SykehistorieJournalRowChangeEvent(CType(e.Row,tbl_Pasienter_SykehistorieJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_Pasienter_SykehistorieJournalRow(ByVal row As tbl_Pasienter_SykehistorieJournalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Class tbl_Pasienter_SykehistorieJournalRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Pasienter_SykehistorieJournal = CType(Me.Table,tbl_Pasienter_SykehistorieJournalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Pasienter_SykehistorieJournal.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Pasienter_SykehistorieJournal.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notater() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_SykehistorieJournal.NotaterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notater' in table 'tbl_Pasienter_SykehistorieJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_SykehistorieJournal.NotaterColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_Pasienter_SykehistorieJournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_Pasienter_SykehistorieJournalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_Pasienter_SykehistorieJournalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_Pasienter_SykehistorieJournalRow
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
    Partial Class tbl_BehandlingsSerieDataTable
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPasientRegisterID As Global.System.Data.DataColumn
        
        Private columnHenvistInstitusjonID As Global.System.Data.DataColumn
        
        Private columnHenvisningsDato As Global.System.Data.DataColumn
        
        Private columnHenvistFraID1 As Global.System.Data.DataColumn
        
        Private columnHenvistFraID2 As Global.System.Data.DataColumn
        
        Private columnYrkesskade As Global.System.Data.DataColumn
        
        Private columnFribehandling As Global.System.Data.DataColumn
        
        Private columnStartDato As Global.System.Data.DataColumn
        
        Private columnSluttDato As Global.System.Data.DataColumn
        
        Private columnSykemeldt_før_behandling As Global.System.Data.DataColumn
        
        Private columnSykemeldtUnderBehandling As Global.System.Data.DataColumn
        
        Private columnSykemeldtEtterBehandling As Global.System.Data.DataColumn
        
        Private columnLegens_diagnose As Global.System.Data.DataColumn
        
        Private columnDiagnoseGruppe1 As Global.System.Data.DataColumn
        
        Private columnDiagnoseKode1 As Global.System.Data.DataColumn
        
        Private columnDiagnoseGruppe2 As Global.System.Data.DataColumn
        
        Private columnDiagnoseKode2 As Global.System.Data.DataColumn
        
        Private columnDiagnoseGruppe3 As Global.System.Data.DataColumn
        
        Private columnDiagnoseKode3 As Global.System.Data.DataColumn
        
        Private columnHenvistAnt As Global.System.Data.DataColumn
        
        Private columnTerapeutID As Global.System.Data.DataColumn
        
        Private columnSisteEpikriseDato As Global.System.Data.DataColumn
        
        Private columnSykdomspungt As Global.System.Data.DataColumn
        
        Private columnTidsbegrensetDato As Global.System.Data.DataColumn
        
        Private columnDatoFørsteOppgjør As Global.System.Data.DataColumn
        
        Private columnFrikortDato As Global.System.Data.DataColumn
        
        Private columntilsagnFraTrygdekontor As Global.System.Data.DataColumn
        
        Private columnViktigeFunn As Global.System.Data.DataColumn
        
        Private columnOperasjonsdato As Global.System.Data.DataColumn
        
        Private columnSykdomsPKT As Global.System.Data.DataColumn
        
        Private columnSykdomsBeskrivelse As Global.System.Data.DataColumn
        
        Private columnfrikortBoo As Global.System.Data.DataColumn
        
        Private columnSykemeldtFra As Global.System.Data.DataColumn
        
        Private columnSykemeldtTil As Global.System.Data.DataColumn
        
        Private columnDiagnoseBeskrivelse1 As Global.System.Data.DataColumn
        
        Private columnDiagnoseBeskrivelse2 As Global.System.Data.DataColumn
        
        Private columnDiagnoseBeskrivelse3 As Global.System.Data.DataColumn
        
        Private columnManuellterapi As Global.System.Data.DataColumn
        
        Private columnRelatertBehandler As Global.System.Data.DataColumn
        
        Private columnHDiagnoseKode1 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseKode2 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseKode3 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseBeskrivelse1 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseBeskrivelse2 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseBeskrivelse3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_BehandlingsSerie"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasientRegisterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasientRegisterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HenvistInstitusjonIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenvistInstitusjonID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HenvisningsDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenvisningsDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HenvistFraID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenvistFraID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HenvistFraID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenvistFraID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YrkesskadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYrkesskade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FribehandlingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFribehandling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SluttDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSluttDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sykemeldt_før_behandlingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykemeldt_før_behandling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykemeldtUnderBehandlingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykemeldtUnderBehandling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykemeldtEtterBehandlingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykemeldtEtterBehandling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Legens_diagnoseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegens_diagnose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseGruppe1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseGruppe1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseKode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseKode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseGruppe2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseGruppe2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseKode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseKode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseGruppe3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseGruppe3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseKode3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseKode3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HenvistAntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenvistAnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TerapeutIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerapeutID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SisteEpikriseDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSisteEpikriseDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykdomspungtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykdomspungt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TidsbegrensetDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTidsbegrensetDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatoFørsteOppgjørColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatoFørsteOppgjør
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrikortDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrikortDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tilsagnFraTrygdekontorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntilsagnFraTrygdekontor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ViktigeFunnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViktigeFunn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperasjonsdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperasjonsdato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykdomsPKTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykdomsPKT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykdomsBeskrivelseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykdomsBeskrivelse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property frikortBooColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrikortBoo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykemeldtFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykemeldtFra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykemeldtTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykemeldtTil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseBeskrivelse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseBeskrivelse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseBeskrivelse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseBeskrivelse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseBeskrivelse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseBeskrivelse3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManuellterapiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManuellterapi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RelatertBehandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatertBehandler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseKode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseKode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseKode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseKode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseKode3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseKode3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseBeskrivelse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseBeskrivelse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseBeskrivelse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseBeskrivelse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseBeskrivelse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseBeskrivelse3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_BehandlingsSerieRow
            Get
                Return CType(Me.Rows(index),tbl_BehandlingsSerieRow)
            End Get
        End Property
        
        Public Event tbl_BehandlingsSerieRowChanging As tbl_BehandlingsSerieRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerieRowChanged As tbl_BehandlingsSerieRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerieRowDeleting As tbl_BehandlingsSerieRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerieRowDeleted As tbl_BehandlingsSerieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_BehandlingsSerieRow(ByVal row As tbl_BehandlingsSerieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_BehandlingsSerieRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_BehandlingsSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_BehandlingsSerieDataTable = CType(MyBase.Clone,tbl_BehandlingsSerieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_BehandlingsSerieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPasientRegisterID = MyBase.Columns("PasientRegisterID")
            Me.columnHenvistInstitusjonID = MyBase.Columns("HenvistInstitusjonID")
            Me.columnHenvisningsDato = MyBase.Columns("HenvisningsDato")
            Me.columnHenvistFraID1 = MyBase.Columns("HenvistFraID1")
            Me.columnHenvistFraID2 = MyBase.Columns("HenvistFraID2")
            Me.columnYrkesskade = MyBase.Columns("Yrkesskade")
            Me.columnFribehandling = MyBase.Columns("Fribehandling")
            Me.columnStartDato = MyBase.Columns("StartDato")
            Me.columnSluttDato = MyBase.Columns("SluttDato")
            Me.columnSykemeldt_før_behandling = MyBase.Columns("Sykemeldt før behandling")
            Me.columnSykemeldtUnderBehandling = MyBase.Columns("SykemeldtUnderBehandling")
            Me.columnSykemeldtEtterBehandling = MyBase.Columns("SykemeldtEtterBehandling")
            Me.columnLegens_diagnose = MyBase.Columns("Legens diagnose")
            Me.columnDiagnoseGruppe1 = MyBase.Columns("DiagnoseGruppe1")
            Me.columnDiagnoseKode1 = MyBase.Columns("DiagnoseKode1")
            Me.columnDiagnoseGruppe2 = MyBase.Columns("DiagnoseGruppe2")
            Me.columnDiagnoseKode2 = MyBase.Columns("DiagnoseKode2")
            Me.columnDiagnoseGruppe3 = MyBase.Columns("DiagnoseGruppe3")
            Me.columnDiagnoseKode3 = MyBase.Columns("DiagnoseKode3")
            Me.columnHenvistAnt = MyBase.Columns("HenvistAnt")
            Me.columnTerapeutID = MyBase.Columns("TerapeutID")
            Me.columnSisteEpikriseDato = MyBase.Columns("SisteEpikriseDato")
            Me.columnSykdomspungt = MyBase.Columns("Sykdomspungt")
            Me.columnTidsbegrensetDato = MyBase.Columns("TidsbegrensetDato")
            Me.columnDatoFørsteOppgjør = MyBase.Columns("DatoFørsteOppgjør")
            Me.columnFrikortDato = MyBase.Columns("FrikortDato")
            Me.columntilsagnFraTrygdekontor = MyBase.Columns("tilsagnFraTrygdekontor")
            Me.columnViktigeFunn = MyBase.Columns("ViktigeFunn")
            Me.columnOperasjonsdato = MyBase.Columns("Operasjonsdato")
            Me.columnSykdomsPKT = MyBase.Columns("SykdomsPKT")
            Me.columnSykdomsBeskrivelse = MyBase.Columns("SykdomsBeskrivelse")
            Me.columnfrikortBoo = MyBase.Columns("frikortBoo")
            Me.columnSykemeldtFra = MyBase.Columns("SykemeldtFra")
            Me.columnSykemeldtTil = MyBase.Columns("SykemeldtTil")
            Me.columnDiagnoseBeskrivelse1 = MyBase.Columns("DiagnoseBeskrivelse1")
            Me.columnDiagnoseBeskrivelse2 = MyBase.Columns("DiagnoseBeskrivelse2")
            Me.columnDiagnoseBeskrivelse3 = MyBase.Columns("DiagnoseBeskrivelse3")
            Me.columnManuellterapi = MyBase.Columns("Manuellterapi")
            Me.columnRelatertBehandler = MyBase.Columns("RelatertBehandler")
            Me.columnHDiagnoseKode1 = MyBase.Columns("HDiagnoseKode1")
            Me.columnHDiagnoseKode2 = MyBase.Columns("HDiagnoseKode2")
            Me.columnHDiagnoseKode3 = MyBase.Columns("HDiagnoseKode3")
            Me.columnHDiagnoseBeskrivelse1 = MyBase.Columns("HDiagnoseBeskrivelse1")
            Me.columnHDiagnoseBeskrivelse2 = MyBase.Columns("HDiagnoseBeskrivelse2")
            Me.columnHDiagnoseBeskrivelse3 = MyBase.Columns("HDiagnoseBeskrivelse3")
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Class tbl_BehandlingsSerieRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelatertBehandler() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.RelatertBehandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelatertBehandler' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.RelatertBehandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDiagnoseKode1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDiagnoseKode1' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDiagnoseKode2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDiagnoseKode2' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDiagnoseKode3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDiagnoseKode3' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDiagnoseBeskrivelse1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDiagnoseBeskrivelse1' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDiagnoseBeskrivelse2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDiagnoseBeskrivelse2' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDiagnoseBeskrivelse3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDiagnoseBeskrivelse3' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasientRegisterIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.PasientRegisterIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHenvistFraID1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HenvistFraID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHenvistFraID2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HenvistFraID2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerapeutIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.TerapeutIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSisteEpikriseDatoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.SisteEpikriseDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelatertBehandlerNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.RelatertBehandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDiagnoseKode1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HDiagnoseKode1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDiagnoseKode2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HDiagnoseKode2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDiagnoseKode3Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HDiagnoseKode3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDiagnoseBeskrivelse1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDiagnoseBeskrivelse2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDiagnoseBeskrivelse3Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HDiagnoseBeskrivelse3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbl_LegerRowBySerieLege1Rel() As tbl_LegerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SerieLege1Rel")),tbl_LegerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SerieLege1Rel"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbl_LegerRowBySerieLege2Rel() As tbl_LegerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SerieLege2Rel")),tbl_LegerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SerieLege2Rel"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_BehandlingsSerieRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_BehandlingsSerieRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_BehandlingsSerieRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_BehandlingsSerieRow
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
    Partial Class tbl_InstillingerDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_InstillingerDataTable = CType(MyBase.Clone,tbl_InstillingerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_InstillingerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTerapeutID = MyBase.Columns("TerapeutID")
            Me.columnNøkkel = MyBase.Columns("Nøkkel")
            Me.columnVerdi = MyBase.Columns("Verdi")
            Me.columnVerdi2 = MyBase.Columns("Verdi2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTerapeutID = New Global.System.Data.DataColumn("TerapeutID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerapeutID)
            Me.columnNøkkel = New Global.System.Data.DataColumn("Nøkkel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNøkkel)
            Me.columnVerdi = New Global.System.Data.DataColumn("Verdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerdi)
            Me.columnVerdi2 = New Global.System.Data.DataColumn("Verdi2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerdi2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_InstillingerRow() As tbl_InstillingerRow
            Return CType(Me.NewRow,tbl_InstillingerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_InstillingerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_InstillingerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_InstillingerRowChanged(Me, New tbl_InstillingerRowChangeEvent(CType(e.Row,tbl_InstillingerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_InstillingerRowChanging(Me, New tbl_InstillingerRowChangeEvent(CType(e.Row,tbl_InstillingerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_InstillingerRowDeleted(Me, New tbl_InstillingerRowChangeEvent(CType(e.Row,tbl_InstillingerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_InstillingerRowDeleting(Me, New tbl_InstillingerRowChangeEvent(CType(e.Row,tbl_InstillingerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_InstillingerRow(ByVal row As tbl_InstillingerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_InstillingerRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Instillinger As tbl_InstillingerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Instillinger = CType(Me.Table,tbl_InstillingerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TerapeutID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Instillinger.TerapeutIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerapeutID' in table 'tbl_Instillinger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Instillinger.TerapeutIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verdi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Instillinger.VerdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Verdi' in table 'tbl_Instillinger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Instillinger.VerdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerapeutIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Instillinger.TerapeutIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerdiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Instillinger.VerdiColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_InstillingerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_InstillingerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_InstillingerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_InstillingerRow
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
    Partial Friend Class tbl_TiltakDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_TiltakRow)
        
        Private columnKode As Global.System.Data.DataColumn
        
        Private columnTekst As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Tiltak"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_TiltakRow
            Get
                Return CType(Me.Rows(index),tbl_TiltakRow)
            End Get
        End Property
        
        Public Event tbl_TiltakRowChanging As tbl_TiltakRowChangeEventHandler
        
        Public Event tbl_TiltakRowChanged As tbl_TiltakRowChangeEventHandler
        
        Public Event tbl_TiltakRowDeleting As tbl_TiltakRowChangeEventHandler
        
        Public Event tbl_TiltakRowDeleted As tbl_TiltakRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_TiltakRow(ByVal row As tbl_TiltakRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKode(ByVal Kode As String) As tbl_TiltakRow
            Return CType(Me.Rows.Find(New Object() {Kode}),tbl_TiltakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_TiltakDataTable = CType(MyBase.Clone,tbl_TiltakDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_TiltakDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKode = MyBase.Columns("Kode")
            Me.columnTekst = MyBase.Columns("Tekst")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKode = New Global.System.Data.DataColumn("Kode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKode)
            Me.columnTekst = New Global.System.Data.DataColumn("Tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekst)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKode}, true))
            Me.columnKode.AllowDBNull = false
            Me.columnKode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_TiltakRow() As tbl_TiltakRow
            Return CType(Me.NewRow,tbl_TiltakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_TiltakRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_TiltakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_TiltakRowChanged(Me, New tbl_TiltakRowChangeEvent(CType(e.Row,tbl_TiltakRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_TiltakRowChanging(Me, New tbl_TiltakRowChangeEvent(CType(e.Row,tbl_TiltakRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_TiltakRowDeleted(Me, New tbl_TiltakRowChangeEvent(CType(e.Row,tbl_TiltakRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_TiltakRowDeleting(Me, New tbl_TiltakRowChangeEvent(CType(e.Row,tbl_TiltakRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_TiltakRow(ByVal row As tbl_TiltakRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_TiltakRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Tiltak As tbl_TiltakDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Tiltak = CType(Me.Table,tbl_TiltakDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekst() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tiltak.TekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tekst' in table 'tbl_Tiltak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tiltak.TekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekstNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tiltak.TekstColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_TiltakRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_TiltakRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_TiltakRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_TiltakRow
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
    Partial Friend Class tbl_LegerDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_LegerRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNavn As Global.System.Data.DataColumn
        
        Private columnher As Global.System.Data.DataColumn
        
        Private columnHnr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Leger"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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
        Public ReadOnly Property herColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_LegerRow
            Get
                Return CType(Me.Rows(index),tbl_LegerRow)
            End Get
        End Property
        
        Public Event tbl_LegerRowChanging As tbl_LegerRowChangeEventHandler
        
        Public Event tbl_LegerRowChanged As tbl_LegerRowChangeEventHandler
        
        Public Event tbl_LegerRowDeleting As tbl_LegerRowChangeEventHandler
        
        Public Event tbl_LegerRowDeleted As tbl_LegerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_LegerRow(ByVal row As tbl_LegerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_LegerRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_LegerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_LegerDataTable = CType(MyBase.Clone,tbl_LegerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_LegerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNavn = MyBase.Columns("Navn")
            Me.columnher = MyBase.Columns("her")
            Me.columnHnr = MyBase.Columns("Hnr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNavn = New Global.System.Data.DataColumn("Navn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavn)
            Me.columnher = New Global.System.Data.DataColumn("her", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnher)
            Me.columnHnr = New Global.System.Data.DataColumn("Hnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHnr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_LegerRow() As tbl_LegerRow
            Return CType(Me.NewRow,tbl_LegerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_LegerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_LegerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_LegerRowChanged(Me, New tbl_LegerRowChangeEvent(CType(e.Row,tbl_LegerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_LegerRowChanging(Me, New tbl_LegerRowChangeEvent(CType(e.Row,tbl_LegerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_LegerRowDeleted(Me, New tbl_LegerRowChangeEvent(CType(e.Row,tbl_LegerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_LegerRowDeleting(Me, New tbl_LegerRowChangeEvent(CType(e.Row,tbl_LegerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_LegerRow(ByVal row As tbl_LegerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_LegerRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Leger As tbl_LegerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Leger = CType(Me.Table,tbl_LegerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Leger.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Leger.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Navn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Leger.NavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Navn' in table 'tbl_Leger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Leger.NavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property her() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Leger.herColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'her' in table 'tbl_Leger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Leger.herColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hnr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Leger.HnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hnr' in table 'tbl_Leger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Leger.HnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Leger.NavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsherNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Leger.herColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHnrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Leger.HnrColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_LegerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_LegerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_LegerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_LegerRow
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
    Partial Friend Class tbl_PasienterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_PasienterRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPasEtternavn As Global.System.Data.DataColumn
        
        Private columnPasFornavn As Global.System.Data.DataColumn
        
        Private columnKjønn As Global.System.Data.DataColumn
        
        Private columnIdentifikatorType As Global.System.Data.DataColumn
        
        Private columnIdentifikator As Global.System.Data.DataColumn
        
        Private columnFødselsdato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Pasienter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasEtternavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasEtternavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasFornavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasFornavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KjønnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKjønn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentifikatorTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentifikatorType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentifikatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentifikator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FødselsdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFødselsdato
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
            Me.columnPasEtternavn = MyBase.Columns("PasEtternavn")
            Me.columnPasFornavn = MyBase.Columns("PasFornavn")
            Me.columnKjønn = MyBase.Columns("Kjønn")
            Me.columnIdentifikatorType = MyBase.Columns("IdentifikatorType")
            Me.columnIdentifikator = MyBase.Columns("Identifikator")
            Me.columnFødselsdato = MyBase.Columns("Fødselsdato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPasEtternavn = New Global.System.Data.DataColumn("PasEtternavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasEtternavn)
            Me.columnPasFornavn = New Global.System.Data.DataColumn("PasFornavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasFornavn)
            Me.columnKjønn = New Global.System.Data.DataColumn("Kjønn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKjønn)
            Me.columnIdentifikatorType = New Global.System.Data.DataColumn("IdentifikatorType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentifikatorType)
            Me.columnIdentifikator = New Global.System.Data.DataColumn("Identifikator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentifikator)
            Me.columnFødselsdato = New Global.System.Data.DataColumn("Fødselsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFødselsdato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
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
    Partial Friend Class tbl_PasienterRow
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
        Public Property PasEtternavn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.PasEtternavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasEtternavn' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.PasEtternavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PasFornavn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.PasFornavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasFornavn' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.PasFornavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kjønn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.KjønnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kjønn' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.KjønnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentifikatorType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.IdentifikatorTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentifikatorType' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.IdentifikatorTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identifikator() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.IdentifikatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Identifikator' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.IdentifikatorColumn) = value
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
        Public Function IsPasEtternavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.PasEtternavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasFornavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.PasFornavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKjønnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.KjønnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentifikatorTypeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.IdentifikatorTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentifikatorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.IdentifikatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFødselsdatoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.FødselsdatoColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_PasienterRowChangeEvent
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
    Partial Class tbl_TerapeuterDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Terapeuter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InitialerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialer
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
        Public ReadOnly Property PostnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmanavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmanavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaAdresse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaAdresse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaPostnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaPostnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaTelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrukerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBruker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TittelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTittel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaWWW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrgNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankKontoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankKontoNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SkattekommuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkattekommune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmeSkattekommuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmeSkattekommune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaBankKontoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaBankKontoNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrKontIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrKontID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaTrKontIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaTrKontID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAVIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaNAVIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaNAVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PraksisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPraksisType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehandlerBegrepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehandlerBegrep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OppgjørsvalgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOppgjørsvalg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NyNAVIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyNAVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NyFirmaNAVIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyFirmaNAVID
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
            Me.columnInitialer = MyBase.Columns("Initialer")
            Me.columnNavn = MyBase.Columns("Navn")
            Me.columnAdresse = MyBase.Columns("Adresse")
            Me.columnAdresse2 = MyBase.Columns("Adresse2")
            Me.columnPostnr = MyBase.Columns("Postnr")
            Me.columnTelefonNummer = MyBase.Columns("TelefonNummer")
            Me.columnPersonNummer = MyBase.Columns("PersonNummer")
            Me.columnFirmanavn = MyBase.Columns("Firmanavn")
            Me.columnFirmaAdresse1 = MyBase.Columns("FirmaAdresse1")
            Me.columnFirmaAdresse2 = MyBase.Columns("FirmaAdresse2")
            Me.columnFirmaPostnr = MyBase.Columns("FirmaPostnr")
            Me.columnFirmaTelefon = MyBase.Columns("FirmaTelefon")
            Me.columnFirmaEmail = MyBase.Columns("FirmaEmail")
            Me.columnBruker = MyBase.Columns("Bruker")
            Me.columnTittel = MyBase.Columns("Tittel")
            Me.columnFirmaFax = MyBase.Columns("FirmaFax")
            Me.columnFirmaWWW = MyBase.Columns("FirmaWWW")
            Me.columnOrgNr = MyBase.Columns("OrgNr")
            Me.columnBankKontoNr = MyBase.Columns("BankKontoNr")
            Me.columnSkattekommune = MyBase.Columns("Skattekommune")
            Me.columnFirmeSkattekommune = MyBase.Columns("FirmeSkattekommune")
            Me.columnFirmaBankKontoNr = MyBase.Columns("FirmaBankKontoNr")
            Me.columnTrKontID = MyBase.Columns("TrKontID")
            Me.columnFirmaTrKontID = MyBase.Columns("FirmaTrKontID")
            Me.columnNAVID = MyBase.Columns("NAVID")
            Me.columnFirmaNAVID = MyBase.Columns("FirmaNAVID")
            Me.columnPraksisType = MyBase.Columns("PraksisType")
            Me.columnBehandlerBegrep = MyBase.Columns("BehandlerBegrep")
            Me.columnhnr = MyBase.Columns("hnr")
            Me.columnOppgjørsvalg = MyBase.Columns("Oppgjørsvalg")
            Me.columnNyNAVID = MyBase.Columns("NyNAVID")
            Me.columnNyFirmaNAVID = MyBase.Columns("NyFirmaNAVID")
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_TerapeuterRow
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
        Public Property PersonNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.PersonNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonNummer' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.PersonNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firmanavn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.FirmanavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firmanavn' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.FirmanavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrgNr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.OrgNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrgNr' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.OrgNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hnr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.hnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hnr' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.hnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Oppgjørsvalg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.OppgjørsvalgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oppgjørsvalg' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.OppgjørsvalgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.NavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonNummerNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.PersonNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmanavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.FirmanavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrgNrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.OrgNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshnrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.hnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOppgjørsvalgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.OppgjørsvalgColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_TerapeuterRowChangeEvent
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
    Partial Class tbl_HurtigrapportDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySerieID(ByVal SerieID As Integer) As tbl_HurtigrapportRow
            Return CType(Me.Rows.Find(New Object() {SerieID}),tbl_HurtigrapportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_HurtigrapportDataTable = CType(MyBase.Clone,tbl_HurtigrapportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_HurtigrapportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSerieID = MyBase.Columns("SerieID")
            Me.columnPasientID = MyBase.Columns("PasientID")
            Me.columnTerapeutID = MyBase.Columns("TerapeutID")
            Me.columnFritekst = MyBase.Columns("Fritekst")
            Me.columnMåloppfylling = MyBase.Columns("Måloppfylling")
            Me.columnSistAjourført = MyBase.Columns("SistAjourført")
            Me.columnMsgId = MyBase.Columns("MsgId")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnMsgDescr = MyBase.Columns("MsgDescr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSerieID = New Global.System.Data.DataColumn("SerieID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieID)
            Me.columnPasientID = New Global.System.Data.DataColumn("PasientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasientID)
            Me.columnTerapeutID = New Global.System.Data.DataColumn("TerapeutID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerapeutID)
            Me.columnFritekst = New Global.System.Data.DataColumn("Fritekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFritekst)
            Me.columnMåloppfylling = New Global.System.Data.DataColumn("Måloppfylling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMåloppfylling)
            Me.columnSistAjourført = New Global.System.Data.DataColumn("SistAjourført", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSistAjourført)
            Me.columnMsgId = New Global.System.Data.DataColumn("MsgId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgId)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnMsgDescr = New Global.System.Data.DataColumn("MsgDescr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgDescr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerieID}, true))
            Me.columnSerieID.AllowDBNull = false
            Me.columnSerieID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_HurtigrapportRow() As tbl_HurtigrapportRow
            Return CType(Me.NewRow,tbl_HurtigrapportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_HurtigrapportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_HurtigrapportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_HurtigrapportRowChanged(Me, New tbl_HurtigrapportRowChangeEvent(CType(e.Row,tbl_HurtigrapportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_HurtigrapportRowChanging(Me, New tbl_HurtigrapportRowChangeEvent(CType(e.Row,tbl_HurtigrapportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_HurtigrapportRowDeleted(Me, New tbl_HurtigrapportRowChangeEvent(CType(e.Row,tbl_HurtigrapportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_HurtigrapportRowDeleting(Me, New tbl_HurtigrapportRowChangeEvent(CType(e.Row,tbl_HurtigrapportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_HurtigrapportRow(ByVal row As tbl_HurtigrapportRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_HurtigrapportRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Hurtigrapport As tbl_HurtigrapportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Hurtigrapport = CType(Me.Table,tbl_HurtigrapportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TerapeutID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Hurtigrapport.TerapeutIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerapeutID' in table 'tbl_Hurtigrapport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Hurtigrapport.TerapeutIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fritekst() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Hurtigrapport.FritekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fritekst' in table 'tbl_Hurtigrapport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Hurtigrapport.FritekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Måloppfylling() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Hurtigrapport.MåloppfyllingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Måloppfylling' in table 'tbl_Hurtigrapport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Hurtigrapport.MåloppfyllingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MsgId() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Hurtigrapport.MsgIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgId' in table 'tbl_Hurtigrapport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Hurtigrapport.MsgIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Hurtigrapport.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'tbl_Hurtigrapport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Hurtigrapport.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MsgDescr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Hurtigrapport.MsgDescrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgDescr' in table 'tbl_Hurtigrapport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Hurtigrapport.MsgDescrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerapeutIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Hurtigrapport.TerapeutIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFritekstNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Hurtigrapport.FritekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMåloppfyllingNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Hurtigrapport.MåloppfyllingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsgIdNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Hurtigrapport.MsgIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Hurtigrapport.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsgDescrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Hurtigrapport.MsgDescrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbl_BehandlingsSerieRow() As tbl_BehandlingsSerieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tbl_behandlingsSerie_tbl_Hurtigrapport")),tbl_BehandlingsSerieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tbl_behandlingsSerie_tbl_Hurtigrapport"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Friend Class tbl_HurtigrapportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_HurtigrapportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_HurtigrapportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_HurtigrapportRow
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
    
    Friend Delegate Sub tbl_EpikriseRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_EpikriseRowChangeEvent)
    
    Friend Delegate Sub tbl_Epikrise_TiltaksplanRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_Epikrise_TiltaksplanRowChangeEvent)
    
    Friend Delegate Sub tbl_Pasienter_AnamneseJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_Pasienter_AnamneseJournalRowChangeEvent)
    
    Friend Delegate Sub tbl_Pasienter_SykehistorieJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_Pasienter_SykehistorieJournalRowChangeEvent)
    
    Friend Delegate Sub tbl_BehandlingsSerieRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_BehandlingsSerieRowChangeEvent)
    
    Friend Delegate Sub tbl_InstillingerRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_InstillingerRowChangeEvent)
    
    Friend Delegate Sub tbl_TiltakRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_TiltakRowChangeEvent)
    
    Friend Delegate Sub tbl_LegerRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_LegerRowChangeEvent)
    
    Friend Delegate Sub tbl_PasienterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_PasienterRowChangeEvent)
    
    Friend Delegate Sub tbl_TerapeuterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_TerapeuterRowChangeEvent)
    
    Friend Delegate Sub tbl_HurtigrapportRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_HurtigrapportRowChangeEvent)
End Class
