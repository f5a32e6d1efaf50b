Option Strict Off
Option Explicit On

Partial Friend Class ATDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_BehandlingDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_BehandlingRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBehandlingsSerieID As Global.System.Data.DataColumn
        
        Private columnPasientID As Global.System.Data.DataColumn
        
        Private columnYrkesskade As Global.System.Data.DataColumn
        
        Private columnFribehandling As Global.System.Data.DataColumn
        
        Private columnBehandlingsDato As Global.System.Data.DataColumn
        
        Private columnBehandlingsKlokke As Global.System.Data.DataColumn
        
        Private columnSted As Global.System.Data.DataColumn
        
        Private columnTerapeutID As Global.System.Data.DataColumn
        
        Private columnKilometer As Global.System.Data.DataColumn
        
        Private columnReisetid As Global.System.Data.DataColumn
        
        Private columnTakstkodeID As Global.System.Data.DataColumn
        
        Private columnTakstkodeID1 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID2 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID3 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID4 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID5 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID6 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID7 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID8 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID9 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID10 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID11 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID12 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID13 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst1 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst2 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst3 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst4 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst5 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst6 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst7 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst8 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst9 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst10 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst11 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst12 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst13 As Global.System.Data.DataColumn
        
        Private columnTillegg As Global.System.Data.DataColumn
        
        Private columnTillegg1 As Global.System.Data.DataColumn
        
        Private columnTillegg2 As Global.System.Data.DataColumn
        
        Private columnTillegg3 As Global.System.Data.DataColumn
        
        Private columnTillegg4 As Global.System.Data.DataColumn
        
        Private columnTillegg5 As Global.System.Data.DataColumn
        
        Private columnTillegg6 As Global.System.Data.DataColumn
        
        Private columnTillegg7 As Global.System.Data.DataColumn
        
        Private columnTillegg8 As Global.System.Data.DataColumn
        
        Private columnTillegg9 As Global.System.Data.DataColumn
        
        Private columnTillegg10 As Global.System.Data.DataColumn
        
        Private columnTillegg11 As Global.System.Data.DataColumn
        
        Private columnTillegg12 As Global.System.Data.DataColumn
        
        Private columnTillegg13 As Global.System.Data.DataColumn
        
        Private columnBehandlingsTid As Global.System.Data.DataColumn
        
        Private columnBTillegg_for_ubekv_arb_tid As Global.System.Data.DataColumn
        
        Private columnTilleggForUbekvemArbTid As Global.System.Data.DataColumn
        
        Private columnSum_refusjon As Global.System.Data.DataColumn
        
        Private columnPasientAndel As Global.System.Data.DataColumn
        
        Private columnHar_betalt As Global.System.Data.DataColumn
        
        Private _column_Tillegg As Global.System.Data.DataColumn
        
        Private columnAvregnet As Global.System.Data.DataColumn
        
        Private columnAvregnetDato As Global.System.Data.DataColumn
        
        Private columnTakst0 As Global.System.Data.DataColumn
        
        Private columnTakst1 As Global.System.Data.DataColumn
        
        Private columnTakst2 As Global.System.Data.DataColumn
        
        Private columnTakst3 As Global.System.Data.DataColumn
        
        Private columnTakst4 As Global.System.Data.DataColumn
        
        Private columnTakst5 As Global.System.Data.DataColumn
        
        Private columnTakst6 As Global.System.Data.DataColumn
        
        Private columnTakst7 As Global.System.Data.DataColumn
        
        Private columnTakst8 As Global.System.Data.DataColumn
        
        Private columnTakst9 As Global.System.Data.DataColumn
        
        Private columnTakst10 As Global.System.Data.DataColumn
        
        Private columnTakst11 As Global.System.Data.DataColumn
        
        Private columnTakst12 As Global.System.Data.DataColumn
        
        Private columnTakst13 As Global.System.Data.DataColumn
        
        Private columnFriKort As Global.System.Data.DataColumn
        
        Private columnBehandlingNr As Global.System.Data.DataColumn
        
        Private columnfrikortBoo As Global.System.Data.DataColumn
        
        Private columnrekv_antal As Global.System.Data.DataColumn
        
        Private columngruppe As Global.System.Data.DataColumn
        
        Private columnreisetlg As Global.System.Data.DataColumn
        
        Private columnkmg As Global.System.Data.DataColumn
        
        Private columnBehandlingsType As Global.System.Data.DataColumn
        
        Private columnManuellterapi As Global.System.Data.DataColumn
        
        Private columnBehType As Global.System.Data.DataColumn
        
        Private columnMoteID As Global.System.Data.DataColumn
        
        Private columnLaasNr As Global.System.Data.DataColumn
        
        Private columnTakstkodeID14 As Global.System.Data.DataColumn
        
        Private columnTakstkodeID15 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst14 As Global.System.Data.DataColumn
        
        Private columnReffusjonsTakst15 As Global.System.Data.DataColumn
        
        Private columnTillegg14 As Global.System.Data.DataColumn
        
        Private columnTillegg15 As Global.System.Data.DataColumn
        
        Private columnTakst14 As Global.System.Data.DataColumn
        
        Private columnTakst15 As Global.System.Data.DataColumn
        
        Private columnMerknad As Global.System.Data.DataColumn
        
        Private columnGUIDnr As Global.System.Data.DataColumn
        
        Private columnHonTakst As Global.System.Data.DataColumn
        
        Private columnHonTakst1 As Global.System.Data.DataColumn
        
        Private columnHonTakst2 As Global.System.Data.DataColumn
        
        Private columnHonTakst3 As Global.System.Data.DataColumn
        
        Private columnHonTakst4 As Global.System.Data.DataColumn
        
        Private columnHonTakst5 As Global.System.Data.DataColumn
        
        Private columnHonTakst6 As Global.System.Data.DataColumn
        
        Private columnHonTakst7 As Global.System.Data.DataColumn
        
        Private columnHonTakst8 As Global.System.Data.DataColumn
        
        Private columnHonTakst9 As Global.System.Data.DataColumn
        
        Private columnHonTakst10 As Global.System.Data.DataColumn
        
        Private columnHonTakst11 As Global.System.Data.DataColumn
        
        Private columnHonTakst12 As Global.System.Data.DataColumn
        
        Private columnHonTakst13 As Global.System.Data.DataColumn
        
        Private columnHonTakst14 As Global.System.Data.DataColumn
        
        Private columnHonTakst15 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Function Addtbl_BehandlingRow( _
                    ByVal _parenttbl_BehandlingsSerieRowBy_EE2A647C_59A0_444E_A585_595B9EFDF0A1_ As tbl_BehandlingsSerieRow, _
                    ByVal PasientID As Integer, _
                    ByVal Yrkesskade As Boolean, _
                    ByVal Fribehandling As Boolean, _
                    ByVal BehandlingsDato As Date, _
                    ByVal BehandlingsKlokke As Date, _
                    ByVal Sted As Boolean, _
                    ByVal TerapeutID As Integer, _
                    ByVal Kilometer As Short, _
                    ByVal Reisetid As Short, _
                    ByVal TakstkodeID As String, _
                    ByVal TakstkodeID1 As String, _
                    ByVal TakstkodeID2 As String, _
                    ByVal TakstkodeID3 As String, _
                    ByVal TakstkodeID4 As String, _
                    ByVal TakstkodeID5 As String, _
                    ByVal TakstkodeID6 As String, _
                    ByVal TakstkodeID7 As String, _
                    ByVal TakstkodeID8 As String, _
                    ByVal TakstkodeID9 As String, _
                    ByVal TakstkodeID10 As String, _
                    ByVal TakstkodeID11 As String, _
                    ByVal TakstkodeID12 As String, _
                    ByVal TakstkodeID13 As String, _
                    ByVal ReffusjonsTakst As Decimal, _
                    ByVal ReffusjonsTakst1 As Decimal, _
                    ByVal ReffusjonsTakst2 As Decimal, _
                    ByVal ReffusjonsTakst3 As Decimal, _
                    ByVal ReffusjonsTakst4 As Decimal, _
                    ByVal ReffusjonsTakst5 As Decimal, _
                    ByVal ReffusjonsTakst6 As Decimal, _
                    ByVal ReffusjonsTakst7 As Decimal, _
                    ByVal ReffusjonsTakst8 As Decimal, _
                    ByVal ReffusjonsTakst9 As Decimal, _
                    ByVal ReffusjonsTakst10 As Decimal, _
                    ByVal ReffusjonsTakst11 As Decimal, _
                    ByVal ReffusjonsTakst12 As Decimal, _
                    ByVal ReffusjonsTakst13 As Decimal, _
                    ByVal Tillegg As Decimal, _
                    ByVal Tillegg1 As Decimal, _
                    ByVal Tillegg2 As Decimal, _
                    ByVal Tillegg3 As Decimal, _
                    ByVal Tillegg4 As Decimal, _
                    ByVal Tillegg5 As Decimal, _
                    ByVal Tillegg6 As Decimal, _
                    ByVal Tillegg7 As Decimal, _
                    ByVal Tillegg8 As Decimal, _
                    ByVal Tillegg9 As Decimal, _
                    ByVal Tillegg10 As Decimal, _
                    ByVal Tillegg11 As Decimal, _
                    ByVal Tillegg12 As Decimal, _
                    ByVal Tillegg13 As Decimal, _
                    ByVal BehandlingsTid As Short, _
                    ByVal BTillegg_for_ubekv_arb_tid As Boolean, _
                    ByVal TilleggForUbekvemArbTid As Byte, _
                    ByVal Sum_refusjon As Decimal, _
                    ByVal PasientAndel As Decimal, _
                    ByVal Har_betalt As Decimal, _
                    ByVal __Tillegg As Decimal, _
                    ByVal Avregnet As Boolean, _
                    ByVal AvregnetDato As Date, _
                    ByVal Takst0 As String, _
                    ByVal Takst1 As String, _
                    ByVal Takst2 As String, _
                    ByVal Takst3 As String, _
                    ByVal Takst4 As String, _
                    ByVal Takst5 As String, _
                    ByVal Takst6 As String, _
                    ByVal Takst7 As String, _
                    ByVal Takst8 As String, _
                    ByVal Takst9 As String, _
                    ByVal Takst10 As String, _
                    ByVal Takst11 As String, _
                    ByVal Takst12 As String, _
                    ByVal Takst13 As String, _
                    ByVal FriKort As Decimal, _
                    ByVal BehandlingNr As Integer, _
                    ByVal frikortBoo As Boolean, _
                    ByVal rekv_antal As Integer, _
                    ByVal gruppe As Boolean, _
                    ByVal reisetlg As Decimal, _
                    ByVal kmg As Decimal, _
                    ByVal BehandlingsType As Integer, _
                    ByVal Manuellterapi As Boolean, _
                    ByVal BehType As Short, _
                    ByVal MoteID As Integer, _
                    ByVal LaasNr As Boolean, _
                    ByVal TakstkodeID14 As String, _
                    ByVal TakstkodeID15 As String, _
                    ByVal ReffusjonsTakst14 As Decimal, _
                    ByVal ReffusjonsTakst15 As Decimal, _
                    ByVal Tillegg14 As Decimal, _
                    ByVal Tillegg15 As Decimal, _
                    ByVal Takst14 As String, _
                    ByVal Takst15 As String, _
                    ByVal Merknad As String, _
                    ByVal GUIDnr As String, _
                    ByVal HonTakst As Decimal, _
                    ByVal HonTakst1 As Decimal, _
                    ByVal HonTakst2 As Decimal, _
                    ByVal HonTakst3 As Decimal, _
                    ByVal HonTakst4 As Decimal, _
                    ByVal HonTakst5 As Decimal, _
                    ByVal HonTakst6 As Decimal, _
                    ByVal HonTakst7 As Decimal, _
                    ByVal HonTakst8 As Decimal, _
                    ByVal HonTakst9 As Decimal, _
                    ByVal HonTakst10 As Decimal, _
                    ByVal HonTakst11 As Decimal, _
                    ByVal HonTakst12 As Decimal, _
                    ByVal HonTakst13 As Decimal, _
                    ByVal HonTakst14 As Decimal, _
                    ByVal HonTakst15 As Decimal) As tbl_BehandlingRow
            Dim rowtbl_BehandlingRow As tbl_BehandlingRow = CType(Me.NewRow,tbl_BehandlingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, PasientID, Yrkesskade, Fribehandling, BehandlingsDato, BehandlingsKlokke, Sted, TerapeutID, Kilometer, Reisetid, TakstkodeID, TakstkodeID1, TakstkodeID2, TakstkodeID3, TakstkodeID4, TakstkodeID5, TakstkodeID6, TakstkodeID7, TakstkodeID8, TakstkodeID9, TakstkodeID10, TakstkodeID11, TakstkodeID12, TakstkodeID13, ReffusjonsTakst, ReffusjonsTakst1, ReffusjonsTakst2, ReffusjonsTakst3, ReffusjonsTakst4, ReffusjonsTakst5, ReffusjonsTakst6, ReffusjonsTakst7, ReffusjonsTakst8, ReffusjonsTakst9, ReffusjonsTakst10, ReffusjonsTakst11, ReffusjonsTakst12, ReffusjonsTakst13, Tillegg, Tillegg1, Tillegg2, Tillegg3, Tillegg4, Tillegg5, Tillegg6, Tillegg7, Tillegg8, Tillegg9, Tillegg10, Tillegg11, Tillegg12, Tillegg13, BehandlingsTid, BTillegg_for_ubekv_arb_tid, TilleggForUbekvemArbTid, Sum_refusjon, PasientAndel, Har_betalt, __Tillegg, Avregnet, AvregnetDato, Takst0, Takst1, Takst2, Takst3, Takst4, Takst5, Takst6, Takst7, Takst8, Takst9, Takst10, Takst11, Takst12, Takst13, FriKort, BehandlingNr, frikortBoo, rekv_antal, gruppe, reisetlg, kmg, BehandlingsType, Manuellterapi, BehType, MoteID, LaasNr, TakstkodeID14, TakstkodeID15, ReffusjonsTakst14, ReffusjonsTakst15, Tillegg14, Tillegg15, Takst14, Takst15, Merknad, GUIDnr, HonTakst, HonTakst1, HonTakst2, HonTakst3, HonTakst4, HonTakst5, HonTakst6, HonTakst7, HonTakst8, HonTakst9, HonTakst10, HonTakst11, HonTakst12, HonTakst13, HonTakst14, HonTakst15}
            If (Not (_parenttbl_BehandlingsSerieRowBy_EE2A647C_59A0_444E_A585_595B9EFDF0A1_) Is Nothing) Then
                columnValuesArray(1) = _parenttbl_BehandlingsSerieRowBy_EE2A647C_59A0_444E_A585_595B9EFDF0A1_(0)
            End If
            rowtbl_BehandlingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_BehandlingRow)
            Return rowtbl_BehandlingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Function FindByID(ByVal ID As Integer) As tbl_BehandlingRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_BehandlingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_BehandlingDataTable = CType(MyBase.Clone,tbl_BehandlingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_BehandlingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBehandlingsSerieID = MyBase.Columns("BehandlingsSerieID")
            Me.columnPasientID = MyBase.Columns("PasientID")
            Me.columnYrkesskade = MyBase.Columns("Yrkesskade")
            Me.columnFribehandling = MyBase.Columns("Fribehandling")
            Me.columnBehandlingsDato = MyBase.Columns("BehandlingsDato")
            Me.columnBehandlingsKlokke = MyBase.Columns("BehandlingsKlokke")
            Me.columnSted = MyBase.Columns("Sted")
            Me.columnTerapeutID = MyBase.Columns("TerapeutID")
            Me.columnKilometer = MyBase.Columns("Kilometer")
            Me.columnReisetid = MyBase.Columns("Reisetid")
            Me.columnTakstkodeID = MyBase.Columns("TakstkodeID")
            Me.columnTakstkodeID1 = MyBase.Columns("TakstkodeID1")
            Me.columnTakstkodeID2 = MyBase.Columns("TakstkodeID2")
            Me.columnTakstkodeID3 = MyBase.Columns("TakstkodeID3")
            Me.columnTakstkodeID4 = MyBase.Columns("TakstkodeID4")
            Me.columnTakstkodeID5 = MyBase.Columns("TakstkodeID5")
            Me.columnTakstkodeID6 = MyBase.Columns("TakstkodeID6")
            Me.columnTakstkodeID7 = MyBase.Columns("TakstkodeID7")
            Me.columnTakstkodeID8 = MyBase.Columns("TakstkodeID8")
            Me.columnTakstkodeID9 = MyBase.Columns("TakstkodeID9")
            Me.columnTakstkodeID10 = MyBase.Columns("TakstkodeID10")
            Me.columnTakstkodeID11 = MyBase.Columns("TakstkodeID11")
            Me.columnTakstkodeID12 = MyBase.Columns("TakstkodeID12")
            Me.columnTakstkodeID13 = MyBase.Columns("TakstkodeID13")
            Me.columnReffusjonsTakst = MyBase.Columns("ReffusjonsTakst")
            Me.columnReffusjonsTakst1 = MyBase.Columns("ReffusjonsTakst1")
            Me.columnReffusjonsTakst2 = MyBase.Columns("ReffusjonsTakst2")
            Me.columnReffusjonsTakst3 = MyBase.Columns("ReffusjonsTakst3")
            Me.columnReffusjonsTakst4 = MyBase.Columns("ReffusjonsTakst4")
            Me.columnReffusjonsTakst5 = MyBase.Columns("ReffusjonsTakst5")
            Me.columnReffusjonsTakst6 = MyBase.Columns("ReffusjonsTakst6")
            Me.columnReffusjonsTakst7 = MyBase.Columns("ReffusjonsTakst7")
            Me.columnReffusjonsTakst8 = MyBase.Columns("ReffusjonsTakst8")
            Me.columnReffusjonsTakst9 = MyBase.Columns("ReffusjonsTakst9")
            Me.columnReffusjonsTakst10 = MyBase.Columns("ReffusjonsTakst10")
            Me.columnReffusjonsTakst11 = MyBase.Columns("ReffusjonsTakst11")
            Me.columnReffusjonsTakst12 = MyBase.Columns("ReffusjonsTakst12")
            Me.columnReffusjonsTakst13 = MyBase.Columns("ReffusjonsTakst13")
            Me.columnTillegg = MyBase.Columns("Tillegg")
            Me.columnTillegg1 = MyBase.Columns("Tillegg1")
            Me.columnTillegg2 = MyBase.Columns("Tillegg2")
            Me.columnTillegg3 = MyBase.Columns("Tillegg3")
            Me.columnTillegg4 = MyBase.Columns("Tillegg4")
            Me.columnTillegg5 = MyBase.Columns("Tillegg5")
            Me.columnTillegg6 = MyBase.Columns("Tillegg6")
            Me.columnTillegg7 = MyBase.Columns("Tillegg7")
            Me.columnTillegg8 = MyBase.Columns("Tillegg8")
            Me.columnTillegg9 = MyBase.Columns("Tillegg9")
            Me.columnTillegg10 = MyBase.Columns("Tillegg10")
            Me.columnTillegg11 = MyBase.Columns("Tillegg11")
            Me.columnTillegg12 = MyBase.Columns("Tillegg12")
            Me.columnTillegg13 = MyBase.Columns("Tillegg13")
            Me.columnBehandlingsTid = MyBase.Columns("BehandlingsTid")
            Me.columnBTillegg_for_ubekv_arb_tid = MyBase.Columns("BTillegg for ubekv arb tid")
            Me.columnTilleggForUbekvemArbTid = MyBase.Columns("TilleggForUbekvemArbTid")
            Me.columnSum_refusjon = MyBase.Columns("Sum refusjon")
            Me.columnPasientAndel = MyBase.Columns("PasientAndel")
            Me.columnHar_betalt = MyBase.Columns("Har betalt")
            Me._column_Tillegg = MyBase.Columns("+Tillegg")
            Me.columnAvregnet = MyBase.Columns("Avregnet")
            Me.columnAvregnetDato = MyBase.Columns("AvregnetDato")
            Me.columnTakst0 = MyBase.Columns("Takst0")
            Me.columnTakst1 = MyBase.Columns("Takst1")
            Me.columnTakst2 = MyBase.Columns("Takst2")
            Me.columnTakst3 = MyBase.Columns("Takst3")
            Me.columnTakst4 = MyBase.Columns("Takst4")
            Me.columnTakst5 = MyBase.Columns("Takst5")
            Me.columnTakst6 = MyBase.Columns("Takst6")
            Me.columnTakst7 = MyBase.Columns("Takst7")
            Me.columnTakst8 = MyBase.Columns("Takst8")
            Me.columnTakst9 = MyBase.Columns("Takst9")
            Me.columnTakst10 = MyBase.Columns("Takst10")
            Me.columnTakst11 = MyBase.Columns("Takst11")
            Me.columnTakst12 = MyBase.Columns("Takst12")
            Me.columnTakst13 = MyBase.Columns("Takst13")
            Me.columnFriKort = MyBase.Columns("FriKort")
            Me.columnBehandlingNr = MyBase.Columns("BehandlingNr")
            Me.columnfrikortBoo = MyBase.Columns("frikortBoo")
            Me.columnrekv_antal = MyBase.Columns("rekv_antal")
            Me.columngruppe = MyBase.Columns("gruppe")
            Me.columnreisetlg = MyBase.Columns("reisetlg")
            Me.columnkmg = MyBase.Columns("kmg")
            Me.columnBehandlingsType = MyBase.Columns("BehandlingsType")
            Me.columnManuellterapi = MyBase.Columns("Manuellterapi")
            Me.columnBehType = MyBase.Columns("BehType")
            Me.columnMoteID = MyBase.Columns("MoteID")
            Me.columnLaasNr = MyBase.Columns("LaasNr")
            Me.columnTakstkodeID14 = MyBase.Columns("TakstkodeID14")
            Me.columnTakstkodeID15 = MyBase.Columns("TakstkodeID15")
            Me.columnReffusjonsTakst14 = MyBase.Columns("ReffusjonsTakst14")
            Me.columnReffusjonsTakst15 = MyBase.Columns("ReffusjonsTakst15")
            Me.columnTillegg14 = MyBase.Columns("Tillegg14")
            Me.columnTillegg15 = MyBase.Columns("Tillegg15")
            Me.columnTakst14 = MyBase.Columns("Takst14")
            Me.columnTakst15 = MyBase.Columns("Takst15")
            Me.columnMerknad = MyBase.Columns("Merknad")
            Me.columnGUIDnr = MyBase.Columns("GUIDnr")
            Me.columnHonTakst = MyBase.Columns("HonTakst")
            Me.columnHonTakst1 = MyBase.Columns("HonTakst1")
            Me.columnHonTakst2 = MyBase.Columns("HonTakst2")
            Me.columnHonTakst3 = MyBase.Columns("HonTakst3")
            Me.columnHonTakst4 = MyBase.Columns("HonTakst4")
            Me.columnHonTakst5 = MyBase.Columns("HonTakst5")
            Me.columnHonTakst6 = MyBase.Columns("HonTakst6")
            Me.columnHonTakst7 = MyBase.Columns("HonTakst7")
            Me.columnHonTakst8 = MyBase.Columns("HonTakst8")
            Me.columnHonTakst9 = MyBase.Columns("HonTakst9")
            Me.columnHonTakst10 = MyBase.Columns("HonTakst10")
            Me.columnHonTakst11 = MyBase.Columns("HonTakst11")
            Me.columnHonTakst12 = MyBase.Columns("HonTakst12")
            Me.columnHonTakst13 = MyBase.Columns("HonTakst13")
            Me.columnHonTakst14 = MyBase.Columns("HonTakst14")
            Me.columnHonTakst15 = MyBase.Columns("HonTakst15")
        End Sub
        
    End Class
    
End Class
