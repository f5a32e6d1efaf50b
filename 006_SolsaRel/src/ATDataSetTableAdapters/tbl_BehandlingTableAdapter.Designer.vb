Namespace ATDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Friend Class tbl_BehandlingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_Behandling"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("BehandlingsSerieID", "BehandlingsSerieID")
            tableMapping.ColumnMappings.Add("PasientID", "PasientID")
            tableMapping.ColumnMappings.Add("Yrkesskade", "Yrkesskade")
            tableMapping.ColumnMappings.Add("Fribehandling", "Fribehandling")
            tableMapping.ColumnMappings.Add("BehandlingsDato", "BehandlingsDato")
            tableMapping.ColumnMappings.Add("BehandlingsKlokke", "BehandlingsKlokke")
            tableMapping.ColumnMappings.Add("Sted", "Sted")
            tableMapping.ColumnMappings.Add("TerapeutID", "TerapeutID")
            tableMapping.ColumnMappings.Add("Kilometer", "Kilometer")
            tableMapping.ColumnMappings.Add("Reisetid", "Reisetid")
            tableMapping.ColumnMappings.Add("TakstkodeID", "TakstkodeID")
            tableMapping.ColumnMappings.Add("TakstkodeID1", "TakstkodeID1")
            tableMapping.ColumnMappings.Add("TakstkodeID2", "TakstkodeID2")
            tableMapping.ColumnMappings.Add("TakstkodeID3", "TakstkodeID3")
            tableMapping.ColumnMappings.Add("TakstkodeID4", "TakstkodeID4")
            tableMapping.ColumnMappings.Add("TakstkodeID5", "TakstkodeID5")
            tableMapping.ColumnMappings.Add("TakstkodeID6", "TakstkodeID6")
            tableMapping.ColumnMappings.Add("TakstkodeID7", "TakstkodeID7")
            tableMapping.ColumnMappings.Add("TakstkodeID8", "TakstkodeID8")
            tableMapping.ColumnMappings.Add("TakstkodeID9", "TakstkodeID9")
            tableMapping.ColumnMappings.Add("TakstkodeID10", "TakstkodeID10")
            tableMapping.ColumnMappings.Add("TakstkodeID11", "TakstkodeID11")
            tableMapping.ColumnMappings.Add("TakstkodeID12", "TakstkodeID12")
            tableMapping.ColumnMappings.Add("TakstkodeID13", "TakstkodeID13")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst", "ReffusjonsTakst")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst1", "ReffusjonsTakst1")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst2", "ReffusjonsTakst2")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst3", "ReffusjonsTakst3")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst4", "ReffusjonsTakst4")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst5", "ReffusjonsTakst5")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst6", "ReffusjonsTakst6")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst7", "ReffusjonsTakst7")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst8", "ReffusjonsTakst8")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst9", "ReffusjonsTakst9")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst10", "ReffusjonsTakst10")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst11", "ReffusjonsTakst11")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst12", "ReffusjonsTakst12")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst13", "ReffusjonsTakst13")
            tableMapping.ColumnMappings.Add("Tillegg", "Tillegg")
            tableMapping.ColumnMappings.Add("Tillegg1", "Tillegg1")
            tableMapping.ColumnMappings.Add("Tillegg2", "Tillegg2")
            tableMapping.ColumnMappings.Add("Tillegg3", "Tillegg3")
            tableMapping.ColumnMappings.Add("Tillegg4", "Tillegg4")
            tableMapping.ColumnMappings.Add("Tillegg5", "Tillegg5")
            tableMapping.ColumnMappings.Add("Tillegg6", "Tillegg6")
            tableMapping.ColumnMappings.Add("Tillegg7", "Tillegg7")
            tableMapping.ColumnMappings.Add("Tillegg8", "Tillegg8")
            tableMapping.ColumnMappings.Add("Tillegg9", "Tillegg9")
            tableMapping.ColumnMappings.Add("Tillegg10", "Tillegg10")
            tableMapping.ColumnMappings.Add("Tillegg11", "Tillegg11")
            tableMapping.ColumnMappings.Add("Tillegg12", "Tillegg12")
            tableMapping.ColumnMappings.Add("Tillegg13", "Tillegg13")
            tableMapping.ColumnMappings.Add("BehandlingsTid", "BehandlingsTid")
            tableMapping.ColumnMappings.Add("BTillegg for ubekv arb tid", "BTillegg for ubekv arb tid")
            tableMapping.ColumnMappings.Add("TilleggForUbekvemArbTid", "TilleggForUbekvemArbTid")
            tableMapping.ColumnMappings.Add("Sum refusjon", "Sum refusjon")
            tableMapping.ColumnMappings.Add("PasientAndel", "PasientAndel")
            tableMapping.ColumnMappings.Add("Har betalt", "Har betalt")
            tableMapping.ColumnMappings.Add("+Tillegg", "+Tillegg")
            tableMapping.ColumnMappings.Add("Avregnet", "Avregnet")
            tableMapping.ColumnMappings.Add("AvregnetDato", "AvregnetDato")
            tableMapping.ColumnMappings.Add("Takst0", "Takst0")
            tableMapping.ColumnMappings.Add("Takst1", "Takst1")
            tableMapping.ColumnMappings.Add("Takst2", "Takst2")
            tableMapping.ColumnMappings.Add("Takst3", "Takst3")
            tableMapping.ColumnMappings.Add("Takst4", "Takst4")
            tableMapping.ColumnMappings.Add("Takst5", "Takst5")
            tableMapping.ColumnMappings.Add("Takst6", "Takst6")
            tableMapping.ColumnMappings.Add("Takst7", "Takst7")
            tableMapping.ColumnMappings.Add("Takst8", "Takst8")
            tableMapping.ColumnMappings.Add("Takst9", "Takst9")
            tableMapping.ColumnMappings.Add("Takst10", "Takst10")
            tableMapping.ColumnMappings.Add("Takst11", "Takst11")
            tableMapping.ColumnMappings.Add("Takst12", "Takst12")
            tableMapping.ColumnMappings.Add("Takst13", "Takst13")
            tableMapping.ColumnMappings.Add("FriKort", "FriKort")
            tableMapping.ColumnMappings.Add("BehandlingNr", "BehandlingNr")
            tableMapping.ColumnMappings.Add("frikortBoo", "frikortBoo")
            tableMapping.ColumnMappings.Add("rekv_antal", "rekv_antal")
            tableMapping.ColumnMappings.Add("gruppe", "gruppe")
            tableMapping.ColumnMappings.Add("reisetlg", "reisetlg")
            tableMapping.ColumnMappings.Add("kmg", "kmg")
            tableMapping.ColumnMappings.Add("BehandlingsType", "BehandlingsType")
            tableMapping.ColumnMappings.Add("Manuellterapi", "Manuellterapi")
            tableMapping.ColumnMappings.Add("BehType", "BehType")
            tableMapping.ColumnMappings.Add("MoteID", "MoteID")
            tableMapping.ColumnMappings.Add("LaasNr", "LaasNr")
            tableMapping.ColumnMappings.Add("TakstkodeID14", "TakstkodeID14")
            tableMapping.ColumnMappings.Add("TakstkodeID15", "TakstkodeID15")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst14", "ReffusjonsTakst14")
            tableMapping.ColumnMappings.Add("ReffusjonsTakst15", "ReffusjonsTakst15")
            tableMapping.ColumnMappings.Add("Tillegg14", "Tillegg14")
            tableMapping.ColumnMappings.Add("Tillegg15", "Tillegg15")
            tableMapping.ColumnMappings.Add("Takst14", "Takst14")
            tableMapping.ColumnMappings.Add("Takst15", "Takst15")
            tableMapping.ColumnMappings.Add("Merknad", "Merknad")
            tableMapping.ColumnMappings.Add("GUIDnr", "GUIDnr")
            tableMapping.ColumnMappings.Add("HonTakst", "HonTakst")
            tableMapping.ColumnMappings.Add("HonTakst1", "HonTakst1")
            tableMapping.ColumnMappings.Add("HonTakst2", "HonTakst2")
            tableMapping.ColumnMappings.Add("HonTakst3", "HonTakst3")
            tableMapping.ColumnMappings.Add("HonTakst4", "HonTakst4")
            tableMapping.ColumnMappings.Add("HonTakst5", "HonTakst5")
            tableMapping.ColumnMappings.Add("HonTakst6", "HonTakst6")
            tableMapping.ColumnMappings.Add("HonTakst7", "HonTakst7")
            tableMapping.ColumnMappings.Add("HonTakst8", "HonTakst8")
            tableMapping.ColumnMappings.Add("HonTakst9", "HonTakst9")
            tableMapping.ColumnMappings.Add("HonTakst10", "HonTakst10")
            tableMapping.ColumnMappings.Add("HonTakst11", "HonTakst11")
            tableMapping.ColumnMappings.Add("HonTakst12", "HonTakst12")
            tableMapping.ColumnMappings.Add("HonTakst13", "HonTakst13")
            tableMapping.ColumnMappings.Add("HonTakst14", "HonTakst14")
            tableMapping.ColumnMappings.Add("HonTakst15", "HonTakst15")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.EldaLix_Data3ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ID, BehandlingsSerieID, PasientID, Yrkesskade, Fribehandling, Beh" & _ 
                "andlingsDato, BehandlingsKlokke, Sted, TerapeutID, Kilometer, Reisetid, TakstkodeI" & _ 
                "D, TakstkodeID1, TakstkodeID2, TakstkodeID3, TakstkodeID4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TakstkodeID5, TakstkodeID6, TakstkodeID7, T"& _ 
                "akstkodeID8, TakstkodeID9, TakstkodeID10, TakstkodeID11, TakstkodeID12, TakstkodeI"& _ 
                "D13, TakstkodeID14, TakstkodeID15, ReffusjonsTakst, ReffusjonsTakst1, ReffusjonsT"& _ 
                "akst2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ReffusjonsTakst3, ReffusjonsTakst4, ReffusjonsTakst5, ReffusjonsTakst6, "& _ 
                "ReffusjonsTakst7, ReffusjonsTakst8, ReffusjonsTakst9, ReffusjonsTakst10, Reffusjons"& _ 
                "Takst11, ReffusjonsTakst12, ReffusjonsTakst13, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "ReffusjonsTakst14, ReffusjonsTakst15, Tillegg, Tillegg1, Tillegg2, Tillegg3, Till"& _ 
                "egg4, Tillegg5, Tillegg6, Tillegg7, Tillegg8, Tillegg9, Tillegg10, Tillegg11, Till"& _ 
                "egg12, Tillegg13, Tillegg14, Tillegg15, BehandlingsTid, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [BTillegg for ubek"& _ 
                "v arb tid], TilleggForUbekvemArbTid, [Sum refusjon], PasientAndel, [Har betalt], "& _ 
                "[+Tillegg], Avregnet, AvregnetDato, Takst0, Takst1, Takst2, Takst3, Takst4, Takst"& _ 
                "5, Takst6, Takst7, Takst8, Takst9, Takst10, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Takst11, Takst12, Takst13, Takst14, Taks"& _ 
                "t15, FriKort, BehandlingNr, frikortBoo, rekv_antal, gruppe, reisetlg, kmg, Behandl"& _ 
                "ingsType, Manuellterapi, BehType, MoteID, LaasNr, Merknad, GUIDnr, HonTakst, HonT"& _ 
                "akst1, HonTakst2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         HonTakst3, HonTakst4, HonTakst5, HonTakst6, HonTakst7, HonTakst8, HonT"& _ 
                "akst9, HonTakst10, HonTakst11, HonTakst12, HonTakst13, HonTakst14, HonTakst15"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_Behandling"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Friend Overloads Overridable Function Fill(ByVal dataTable As ATDataSet.tbl_BehandlingDataTable, ByVal ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
