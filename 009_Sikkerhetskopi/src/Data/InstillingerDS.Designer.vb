Option Strict Off
Option Explicit On

Namespace Data

    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.Xml.Serialization.XmlRootAttribute("InstillingerDS"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Friend Class InstillingerDS
        Inherits Global.System.Data.DataSet
    
        Private tablePinneInstillinger As PinneInstillingerDataTable
    
        Private tablePinneHistorikk As PinneHistorikkDataTable
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PinneInstillinger() As PinneInstillingerDataTable
            Get
                Return Me.tablePinneInstillinger
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PinneHistorikk() As PinneHistorikkDataTable
            Get
                Return Me.tablePinneHistorikk
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "InstillingerDS"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/InstillingerDS.xsd"
            Me.EnforceConstraints = true
            Me.tablePinneInstillinger = New PinneInstillingerDataTable()
            MyBase.Tables.Add(Me.tablePinneInstillinger)
            Me.tablePinneHistorikk = New PinneHistorikkDataTable()
            MyBase.Tables.Add(Me.tablePinneHistorikk)
        End Sub
    
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable()>  _
        Partial Public Class PinneInstillingerDataTable
            Inherits Global.System.Data.TypedTableBase(Of PinneInstillingerRow)
        
            Private columnMaskinnavn As Global.System.Data.DataColumn
        
            Private columnBeskrivelse As Global.System.Data.DataColumn
        
            Private columnAlraVioKatalog As Global.System.Data.DataColumn
        
            Private columnBackuplokasjon As Global.System.Data.DataColumn
        
            Private columnDatobane As Global.System.Data.DataColumn
        
            Private columnNavnOgBeskrivelse As Global.System.Data.DataColumn
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "PinneInstillinger"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MaskinnavnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaskinnavn
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property BeskrivelseColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBeskrivelse
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AlraVioKatalogColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAlraVioKatalog
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property BackuplokasjonColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBackuplokasjon
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DatobaneColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDatobane
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NavnOgBeskrivelseColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNavnOgBeskrivelse
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As PinneInstillingerRow
                Get
                    Return CType(Me.Rows(index),PinneInstillingerRow)
                End Get
            End Property
        
            Public Event PinneInstillingerRowChanging As PinneInstillingerRowChangeEventHandler
        
            Public Event PinneInstillingerRowChanged As PinneInstillingerRowChangeEventHandler
        
            Public Event PinneInstillingerRowDeleting As PinneInstillingerRowChangeEventHandler
        
            Public Event PinneInstillingerRowDeleted As PinneInstillingerRowChangeEventHandler
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddPinneInstillingerRow(ByVal row As PinneInstillingerRow)
                Me.Rows.Add(row)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As PinneInstillingerDataTable = CType(MyBase.Clone,PinneInstillingerDataTable)
                cln.InitVars
                Return cln
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New PinneInstillingerDataTable()
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnMaskinnavn = MyBase.Columns("Maskinnavn")
                Me.columnBeskrivelse = MyBase.Columns("Beskrivelse")
                Me.columnAlraVioKatalog = MyBase.Columns("AlraVioKatalog")
                Me.columnBackuplokasjon = MyBase.Columns("Backuplokasjon")
                Me.columnDatobane = MyBase.Columns("Datobane")
                Me.columnNavnOgBeskrivelse = MyBase.Columns("NavnOgBeskrivelse")
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnMaskinnavn = New Global.System.Data.DataColumn("Maskinnavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaskinnavn)
                Me.columnBeskrivelse = New Global.System.Data.DataColumn("Beskrivelse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeskrivelse)
                Me.columnAlraVioKatalog = New Global.System.Data.DataColumn("AlraVioKatalog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAlraVioKatalog)
                Me.columnBackuplokasjon = New Global.System.Data.DataColumn("Backuplokasjon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBackuplokasjon)
                Me.columnDatobane = New Global.System.Data.DataColumn("Datobane", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDatobane)
                Me.columnNavnOgBeskrivelse = New Global.System.Data.DataColumn("NavnOgBeskrivelse", GetType(String), "Maskinnavn + ' - ' + Beskrivelse", Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNavnOgBeskrivelse)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewPinneInstillingerRow() As PinneInstillingerRow
                Return CType(Me.NewRow,PinneInstillingerRow)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New PinneInstillingerRow(builder)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PinneInstillingerRow)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent PinneInstillingerRowChanged(Me, New PinneInstillingerRowChangeEvent(CType(e.Row,PinneInstillingerRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent PinneInstillingerRowChanging(Me, New PinneInstillingerRowChangeEvent(CType(e.Row,PinneInstillingerRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent PinneInstillingerRowDeleted(Me, New PinneInstillingerRowChangeEvent(CType(e.Row,PinneInstillingerRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent PinneInstillingerRowDeleting(Me, New PinneInstillingerRowChangeEvent(CType(e.Row,PinneInstillingerRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemovePinneInstillingerRow(ByVal row As PinneInstillingerRow)
                Me.Rows.Remove(row)
            End Sub
        End Class
    
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class PinneInstillingerRow
            Inherits Global.System.Data.DataRow
        
            Private tablePinneInstillinger As PinneInstillingerDataTable
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablePinneInstillinger = CType(Me.Table,PinneInstillingerDataTable)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Maskinnavn() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneInstillinger.MaskinnavnColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Maskinnavn' in table 'PinneInstillinger' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneInstillinger.MaskinnavnColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Beskrivelse() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneInstillinger.BeskrivelseColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Beskrivelse' in table 'PinneInstillinger' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneInstillinger.BeskrivelseColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property AlraVioKatalog() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneInstillinger.AlraVioKatalogColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AlraVioKatalog' in table 'PinneInstillinger' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneInstillinger.AlraVioKatalogColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Backuplokasjon() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneInstillinger.BackuplokasjonColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Backuplokasjon' in table 'PinneInstillinger' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneInstillinger.BackuplokasjonColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Datobane() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tablePinneInstillinger.DatobaneColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Datobane' in table 'PinneInstillinger' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneInstillinger.DatobaneColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsBeskrivelseNull() As Boolean
                Return Me.IsNull(Me.tablePinneInstillinger.BeskrivelseColumn)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsBackuplokasjonNull() As Boolean
                Return Me.IsNull(Me.tablePinneInstillinger.BackuplokasjonColumn)
            End Function
        End Class
    
        '''<summary>
        '''Row event argument class
        '''</summary>
        Public Class PinneInstillingerRowChangeEvent
            Inherits Global.System.EventArgs
        
            Private eventRow As PinneInstillingerRow
        
            Private eventAction As Global.System.Data.DataRowAction
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As PinneInstillingerRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As PinneInstillingerRow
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
        Partial Public Class PinneHistorikkDataTable
            Inherits Global.System.Data.TypedTableBase(Of PinneHistorikkRow)
        
            Private columnDato As Global.System.Data.DataColumn
        
            Private columnMaskinnavn As Global.System.Data.DataColumn
        
            Private columnAlraVioKatalog As Global.System.Data.DataColumn
        
            Private columnBeskrivelse As Global.System.Data.DataColumn
        
            Private columnHandling As Global.System.Data.DataColumn
        
            Private columnLokasjon As Global.System.Data.DataColumn
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "PinneHistorikk"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDato
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MaskinnavnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaskinnavn
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AlraVioKatalogColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAlraVioKatalog
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property BeskrivelseColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBeskrivelse
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property HandlingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHandling
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LokasjonColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLokasjon
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As PinneHistorikkRow
                Get
                    Return CType(Me.Rows(index),PinneHistorikkRow)
                End Get
            End Property
        
            Public Event PinneHistorikkRowChanging As PinneHistorikkRowChangeEventHandler
        
            Public Event PinneHistorikkRowChanged As PinneHistorikkRowChangeEventHandler
        
            Public Event PinneHistorikkRowDeleting As PinneHistorikkRowChangeEventHandler
        
            Public Event PinneHistorikkRowDeleted As PinneHistorikkRowChangeEventHandler
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddPinneHistorikkRow(ByVal row As PinneHistorikkRow)
                Me.Rows.Add(row)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As PinneHistorikkDataTable = CType(MyBase.Clone,PinneHistorikkDataTable)
                cln.InitVars
                Return cln
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New PinneHistorikkDataTable()
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnDato = MyBase.Columns("Dato")
                Me.columnMaskinnavn = MyBase.Columns("Maskinnavn")
                Me.columnAlraVioKatalog = MyBase.Columns("AlraVioKatalog")
                Me.columnBeskrivelse = MyBase.Columns("Beskrivelse")
                Me.columnHandling = MyBase.Columns("Handling")
                Me.columnLokasjon = MyBase.Columns("Lokasjon")
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDato)
                Me.columnMaskinnavn = New Global.System.Data.DataColumn("Maskinnavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaskinnavn)
                Me.columnAlraVioKatalog = New Global.System.Data.DataColumn("AlraVioKatalog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAlraVioKatalog)
                Me.columnBeskrivelse = New Global.System.Data.DataColumn("Beskrivelse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeskrivelse)
                Me.columnHandling = New Global.System.Data.DataColumn("Handling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHandling)
                Me.columnLokasjon = New Global.System.Data.DataColumn("Lokasjon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLokasjon)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewPinneHistorikkRow() As PinneHistorikkRow
                Return CType(Me.NewRow,PinneHistorikkRow)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New PinneHistorikkRow(builder)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PinneHistorikkRow)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent PinneHistorikkRowChanged(Me, New PinneHistorikkRowChangeEvent(CType(e.Row,PinneHistorikkRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent PinneHistorikkRowChanging(Me, New PinneHistorikkRowChangeEvent(CType(e.Row,PinneHistorikkRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent PinneHistorikkRowDeleted(Me, New PinneHistorikkRowChangeEvent(CType(e.Row,PinneHistorikkRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent PinneHistorikkRowDeleting(Me, New PinneHistorikkRowChangeEvent(CType(e.Row,PinneHistorikkRow), e.Action))
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemovePinneHistorikkRow(ByVal row As PinneHistorikkRow)
                Me.Rows.Remove(row)
            End Sub
        End Class
    
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class PinneHistorikkRow
            Inherits Global.System.Data.DataRow
        
            Private tablePinneHistorikk As PinneHistorikkDataTable
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablePinneHistorikk = CType(Me.Table,PinneHistorikkDataTable)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Dato() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablePinneHistorikk.DatoColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'PinneHistorikk' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneHistorikk.DatoColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Maskinnavn() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneHistorikk.MaskinnavnColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Maskinnavn' in table 'PinneHistorikk' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneHistorikk.MaskinnavnColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property AlraVioKatalog() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneHistorikk.AlraVioKatalogColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AlraVioKatalog' in table 'PinneHistorikk' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneHistorikk.AlraVioKatalogColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Beskrivelse() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneHistorikk.BeskrivelseColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Beskrivelse' in table 'PinneHistorikk' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneHistorikk.BeskrivelseColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Handling() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneHistorikk.HandlingColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Handling' in table 'PinneHistorikk' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneHistorikk.HandlingColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Lokasjon() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePinneHistorikk.LokasjonColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Lokasjon' in table 'PinneHistorikk' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePinneHistorikk.LokasjonColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsBeskrivelseNull() As Boolean
                Return Me.IsNull(Me.tablePinneHistorikk.BeskrivelseColumn)
            End Function
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLokasjonNull() As Boolean
                Return Me.IsNull(Me.tablePinneHistorikk.LokasjonColumn)
            End Function
        End Class
    
        '''<summary>
        '''Row event argument class
        '''</summary>
        Public Class PinneHistorikkRowChangeEvent
            Inherits Global.System.EventArgs
        
            Private eventRow As PinneHistorikkRow
        
            Private eventAction As Global.System.Data.DataRowAction
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As PinneHistorikkRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As PinneHistorikkRow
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
    
        Public Delegate Sub PinneInstillingerRowChangeEventHandler(ByVal sender As Object, ByVal e As PinneInstillingerRowChangeEvent)
    
        Public Delegate Sub PinneHistorikkRowChangeEventHandler(ByVal sender As Object, ByVal e As PinneHistorikkRowChangeEvent)
    End Class
End Namespace
