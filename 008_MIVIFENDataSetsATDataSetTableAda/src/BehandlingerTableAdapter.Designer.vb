
'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class BehandlingerTableAdapter
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

    Private _connection As Global.System.Data.OleDb.OleDbConnection

    Private _transaction As Global.System.Data.OleDb.OleDbTransaction

    Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "Behandlinger"
        tableMapping.ColumnMappings.Add("BehandlingsDato", "BehandlingsDato")
        tableMapping.ColumnMappings.Add("BehandlingsKlokke", "BehandlingsKlokke")
        tableMapping.ColumnMappings.Add("BehandlingsTid", "BehandlingsTid")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        Me._connection.ConnectionString = My.MySettings.Default.ATConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
        Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT        tbl_Behandling.BehandlingsDato, tbl_Behandling.BehandlingsKlokke"& _ 
            ", tbl_Behandling.BehandlingsTid"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            (tbl_Behandling INN"& _ 
            "ER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_BehandlingsSerie ON tbl_Behandling.Be"& _ 
            "handlingsSerieID = tbl_BehandlingsSerie.ID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tbl"& _ 
            "_Behandling.BehandlingsDato BETWEEN ? AND ?) AND (tbl_Behandling.BehType = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
            "         tbl_Behandling.BehType = ?) AND (tbl_Behandling.TerapeutID = ?) AND (tbl_Beh"& _ 
            "andling.taDenneMed = true) AND (tbl_BehandlingsSerie.avregnSTKvis = true)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY tbl"& _ 
            "_Behandling.BehandlingsDato, tbl_Behandling.BehandlingsKlokke"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TerapeutID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TerapeutID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(1).Connection = Me.Connection
        Me._commandCollection(1).CommandText = "SELECT        COUNT(tbl_Behandling.ID) AS AntallBeh"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            (tbl_Beh"& _ 
            "andling INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_BehandlingsSerie ON "& _ 
            "tbl_Behandling.BehandlingsSerieID = tbl_BehandlingsSerie.ID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tbl_Behand"& _ 
            "ling.BehandlingsDato BETWEEN ? AND ?) AND (tbl_Behandling.BehType = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
            "      tbl_Behandling.BehType = ?) AND (tbl_Behandling.TerapeutID = ?) AND (tbl_Behan"& _ 
            "dling.taDenneMed = true) AND (tbl_BehandlingsSerie.avregnSTKvis = true)"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TerapeutID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TerapeutID", Global.System.Data.DataRowVersion.Current, false, Nothing))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As ATDataSet.BehandlingerDataTable, ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short), ByVal TerapeutID As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (BehandlingsDato.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(BehandlingsDato.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (BehandlingsDato1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(BehandlingsDato1.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(BehType.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BehType1.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (TerapeutID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(TerapeutID.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData(ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short), ByVal TerapeutID As Global.System.Nullable(Of Integer)) As ATDataSet.BehandlingerDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (BehandlingsDato.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(BehandlingsDato.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (BehandlingsDato1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(BehandlingsDato1.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(BehType.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BehType1.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (TerapeutID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(TerapeutID.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As ATDataSet.BehandlingerDataTable = New ATDataSet.BehandlingerDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function AntallBehandlinger(ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short), ByVal TerapeutID As Global.System.Nullable(Of Integer)) As Object
        Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
        If (BehandlingsDato.HasValue = true) Then
            command.Parameters(0).Value = CType(BehandlingsDato.Value,Date)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (BehandlingsDato1.HasValue = true) Then
            command.Parameters(1).Value = CType(BehandlingsDato1.Value,Date)
        Else
            command.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            command.Parameters(2).Value = CType(BehType.Value,Short)
        Else
            command.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            command.Parameters(3).Value = CType(BehType1.Value,Short)
        Else
            command.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (TerapeutID.HasValue = true) Then
            command.Parameters(4).Value = CType(TerapeutID.Value,Integer)
        Else
            command.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return Nothing
        Else
            Return CType(returnValue,Object)
        End If
    End Function
End Class
