Option Strict Off
Option Explicit On


'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class NokkeltallTableAdapter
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
        tableMapping.DataSetTable = "Nokkeltall"
        tableMapping.ColumnMappings.Add("Kjønn", "Kjønn")
        tableMapping.ColumnMappings.Add("PasientID", "PasientID")
        tableMapping.ColumnMappings.Add("Fødselsdato", "Fødselsdato")
        tableMapping.ColumnMappings.Add("KommuneNr", "KommuneNr")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        Me._connection.ConnectionString = Global.MIVIFEN.DataSets.ATDataSetTableAdapters.My.MySettings.Default.ATConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(5) {}
        Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT        derivedtbl_1.PasientID, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn, tbl_Pasienter.KommuneNr"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((SELECT        tbl_Behandling.PasientID"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM            (tbl_Behandling INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                     tbl_BehandlingsSerie ON tbl_Behandling.BehandlingsSerieID = tbl_BehandlingsSerie.ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE        (tbl_Behandling.BehandlingsDato BETWEEN ? AND ?) AND (tbl_Behandling.TerapeutID = ?) AND (tbl_Behandling.BehType = ? OR"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                     tbl_Behandling.BehType = ?) AND (tbl_Behandling.taDenneMed = true) AND (tbl_BehandlingsSerie.avregnSTKvis = true)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            GROUP BY tbl_Behandling.PasientID) derivedtbl_1 INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Pasienter ON derivedtbl_1.PasientID = tbl_Pasienter.ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY derivedtbl_1.PasientID"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.DBDate, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.DBDate, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(1).Connection = Me.Connection
        Me._commandCollection(1).CommandText = "SELECT        derivedtbl_1.PasientID, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn, tbl_Pasienter.KommuneNr"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((SELECT        tbl_Behandling.PasientID"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM            (tbl_Behandling INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                     tbl_BehandlingsSerie ON tbl_Behandling.BehandlingsSerieID = tbl_BehandlingsSerie.ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE        (tbl_Behandling.BehandlingsDato BETWEEN ? AND ?) AND (tbl_Behandling.TerapeutID = ?) AND (tbl_Behandling.BehType = ? OR"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                     tbl_Behandling.BehType = ?) AND (tbl_Behandling.taDenneMed = true) AND (tbl_BehandlingsSerie.avregnSTKvis = true) AND (tbl_Behandling.Sted = 0)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            GROUP BY tbl_Behandling.PasientID) derivedtbl_1 INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Pasienter ON derivedtbl_1.PasientID = tbl_Pasienter.ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY derivedtbl_1.PasientID"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.DBDate, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.DBDate, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(2).Connection = Me.Connection
        Me._commandCollection(2).CommandText = "SELECT        derivedtbl_1.PasientID, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn, tbl_Pasienter.KommuneNr"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((SELECT        tbl_Behandling.PasientID"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM            (tbl_Behandling INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                     tbl_BehandlingsSerie ON tbl_Behandling.BehandlingsSerieID = tbl_BehandlingsSerie.ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE        (tbl_Behandling.BehandlingsDato BETWEEN ? AND ?) AND (tbl_Behandling.TerapeutID = ?) AND (tbl_Behandling.BehType = ? OR"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                     tbl_Behandling.BehType = ?) AND (tbl_Behandling.taDenneMed = true) AND (tbl_BehandlingsSerie.avregnSTKvis = true) AND ((tbl_Behandling.Yrkesskade = -1) OR (tbl_Behandling.Fribehandling = -1))"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            GROUP BY tbl_Behandling.PasientID) derivedtbl_1 INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Pasienter ON derivedtbl_1.PasientID = tbl_Pasienter.ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY derivedtbl_1.PasientID"
        Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.DBDate, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.DBDate, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(3).Connection = Me.Connection
        Me._commandCollection(3).CommandText = "SELECT        tbl_Behandling.PasientID, tbl_BehandlingsSerie.SykemeldtUnderBehandling, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            (((tbl_Behandling INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_BehandlingsSerie ON tbl_Behandling.BehandlingsSerieID = tbl_BehandlingsSerie.ID) INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Pasienter ON tbl_Behandling.PasientID = tbl_Pasienter.ID) INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [tbl_BehandlingsSerie HenvisendeInstitusjon] ON tbl_BehandlingsSerie.HenvistInstitusjonID = [tbl_BehandlingsSerie HenvisendeInstitusjon].ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tbl_Behandling.BehandlingsDato BETWEEN ? AND ?) AND (tbl_Behandling.TerapeutID = ?) AND (tbl_Behandling.BehType = ? OR"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Behandling.BehType = ?) AND ([tbl_BehandlingsSerie HenvisendeInstitusjon].Linje1 = True)  AND (tbl_Behandling.taDenneMed = true) AND (tbl_BehandlingsSerie.avregnSTKvis = true) "& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY tbl_Behandling.PasientID, tbl_BehandlingsSerie.SykemeldtUnderBehandling, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY tbl_Behandling.PasientID"
        Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TerapeutID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TerapeutID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(4).Connection = Me.Connection
        Me._commandCollection(4).CommandText = "SELECT        tbl_Behandling.PasientID, tbl_BehandlingsSerie.SykemeldtUnderBehandling, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            (((tbl_Behandling INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_BehandlingsSerie ON tbl_Behandling.BehandlingsSerieID = tbl_BehandlingsSerie.ID) INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Pasienter ON tbl_Behandling.PasientID = tbl_Pasienter.ID) INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [tbl_BehandlingsSerie HenvisendeInstitusjon] ON tbl_BehandlingsSerie.HenvistInstitusjonID = [tbl_BehandlingsSerie HenvisendeInstitusjon].ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tbl_Behandling.BehandlingsDato BETWEEN ? AND ?) AND (tbl_Behandling.TerapeutID = ?) AND (tbl_Behandling.BehType = ? OR"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Behandling.BehType = ?) AND ([tbl_BehandlingsSerie HenvisendeInstitusjon].Linje2 = True) AND (tbl_Behandling.taDenneMed = true) AND (tbl_BehandlingsSerie.avregnSTKvis = true) "& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY tbl_Behandling.PasientID, tbl_BehandlingsSerie.SykemeldtUnderBehandling, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY tbl_Behandling.PasientID"
        Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TerapeutID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TerapeutID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(5).Connection = Me.Connection
        Me._commandCollection(5).CommandText = "SELECT        tbl_Behandling.PasientID, tbl_BehandlingsSerie.SykemeldtUnderBehandling, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((tbl_Behandling INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_BehandlingsSerie ON tbl_Behandling.BehandlingsSerieID = tbl_BehandlingsSerie.ID) INNER JOIN"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Pasienter ON tbl_Behandling.PasientID = tbl_Pasienter.ID)"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tbl_Behandling.BehandlingsDato BETWEEN ? AND ?) AND (tbl_Behandling.TerapeutID = ?) AND (tbl_Behandling.BehType = ? OR"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_Behandling.BehType = ?)  AND (tbl_Behandling.taDenneMed = true) AND (tbl_BehandlingsSerie.avregnSTKvis = true) "& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY tbl_Behandling.PasientID, tbl_BehandlingsSerie.SykemeldtUnderBehandling, tbl_Pasienter.Fødselsdato, tbl_Pasienter.Kjønn"& _ 
            Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY tbl_Behandling.PasientID"
        Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehandlingsDato1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehandlingsDato", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TerapeutID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TerapeutID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BehType1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BehType", Global.System.Data.DataRowVersion.Current, false, Nothing))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As ATDataSet.NokkeltallDataTable, ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date), ByVal Param3 As Global.System.Nullable(Of Integer), ByVal Param4 As Global.System.Nullable(Of Integer), ByVal Param5 As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Param1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Param2.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Param3.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Param4.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Param5.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param5.Value,Integer)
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
    Public Overloads Overridable Function GetData(ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date), ByVal Param3 As Global.System.Nullable(Of Integer), ByVal Param4 As Global.System.Nullable(Of Integer), ByVal Param5 As Global.System.Nullable(Of Integer)) As ATDataSet.NokkeltallDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Param1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Param2.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Param3.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Param4.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Param5.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param5.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As ATDataSet.NokkeltallDataTable = New ATDataSet.NokkeltallDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillByBehandlingsSted(ByVal dataTable As ATDataSet.NokkeltallDataTable, ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date), ByVal Param3 As Global.System.Nullable(Of Integer), ByVal Param4 As Global.System.Nullable(Of Integer), ByVal Param5 As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        If (Param1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Param2.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Param3.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Param4.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Param5.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param5.Value,Integer)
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function GetDataByBehandlingsSted(ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date), ByVal Param3 As Global.System.Nullable(Of Integer), ByVal Param4 As Global.System.Nullable(Of Integer), ByVal Param5 As Global.System.Nullable(Of Integer)) As ATDataSet.NokkeltallDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        If (Param1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Param2.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Param3.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Param4.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Param5.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param5.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As ATDataSet.NokkeltallDataTable = New ATDataSet.NokkeltallDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillByFullRef(ByVal dataTable As ATDataSet.NokkeltallDataTable, ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date), ByVal Param3 As Global.System.Nullable(Of Integer), ByVal Param4 As Global.System.Nullable(Of Integer), ByVal Param5 As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(2)
        If (Param1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Param2.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Param3.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Param4.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Param5.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param5.Value,Integer)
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function GetDataByFullRef(ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date), ByVal Param3 As Global.System.Nullable(Of Integer), ByVal Param4 As Global.System.Nullable(Of Integer), ByVal Param5 As Global.System.Nullable(Of Integer)) As ATDataSet.NokkeltallDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(2)
        If (Param1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Param2.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2.Value,Date)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Param3.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Param4.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Param5.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param5.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As ATDataSet.NokkeltallDataTable = New ATDataSet.NokkeltallDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillByLinje1(ByVal dataTable As ATDataSet.NokkeltallDataTable, ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal TerapeutID As Global.System.Nullable(Of Integer), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
        If (TerapeutID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TerapeutID.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BehType.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(BehType1.Value,Short)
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function GetDataByLinje1(ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal TerapeutID As Global.System.Nullable(Of Integer), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short)) As ATDataSet.NokkeltallDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
        If (TerapeutID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TerapeutID.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BehType.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(BehType1.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As ATDataSet.NokkeltallDataTable = New ATDataSet.NokkeltallDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillByLinje2(ByVal dataTable As ATDataSet.NokkeltallDataTable, ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal TerapeutID As Global.System.Nullable(Of Integer), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
        If (TerapeutID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TerapeutID.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BehType.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(BehType1.Value,Short)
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function GetDataByLinje2(ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal TerapeutID As Global.System.Nullable(Of Integer), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short)) As ATDataSet.NokkeltallDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
        If (TerapeutID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TerapeutID.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BehType.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(BehType1.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As ATDataSet.NokkeltallDataTable = New ATDataSet.NokkeltallDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillBySykemeldt(ByVal dataTable As ATDataSet.NokkeltallDataTable, ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal TerapeutID As Global.System.Nullable(Of Integer), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(5)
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
        If (TerapeutID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TerapeutID.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BehType.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(BehType1.Value,Short)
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function GetDataBySykemeldt(ByVal BehandlingsDato As Global.System.Nullable(Of Date), ByVal BehandlingsDato1 As Global.System.Nullable(Of Date), ByVal TerapeutID As Global.System.Nullable(Of Integer), ByVal BehType As Global.System.Nullable(Of Short), ByVal BehType1 As Global.System.Nullable(Of Short)) As ATDataSet.NokkeltallDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(5)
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
        If (TerapeutID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TerapeutID.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (BehType.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BehType.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (BehType1.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(BehType1.Value,Short)
        Else
            Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As ATDataSet.NokkeltallDataTable = New ATDataSet.NokkeltallDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
End Class
