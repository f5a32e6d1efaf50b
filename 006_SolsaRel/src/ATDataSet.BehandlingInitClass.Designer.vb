Partial Class ATDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tbl_BehandlingDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_BehandlingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBehandlingsSerieID = New Global.System.Data.DataColumn("BehandlingsSerieID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehandlingsSerieID)
            Me.columnPasientID = New Global.System.Data.DataColumn("PasientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasientID)
            Me.columnYrkesskade = New Global.System.Data.DataColumn("Yrkesskade", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYrkesskade)
            Me.columnFribehandling = New Global.System.Data.DataColumn("Fribehandling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFribehandling)
            Me.columnBehandlingsDato = New Global.System.Data.DataColumn("BehandlingsDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehandlingsDato)
            Me.columnBehandlingsKlokke = New Global.System.Data.DataColumn("BehandlingsKlokke", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehandlingsKlokke)
            Me.columnSted = New Global.System.Data.DataColumn("Sted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSted)
            Me.columnTerapeutID = New Global.System.Data.DataColumn("TerapeutID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerapeutID)
            Me.columnKilometer = New Global.System.Data.DataColumn("Kilometer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilometer)
            Me.columnReisetid = New Global.System.Data.DataColumn("Reisetid", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReisetid)
            Me.columnTakstkodeID = New Global.System.Data.DataColumn("TakstkodeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID)
            Me.columnTakstkodeID1 = New Global.System.Data.DataColumn("TakstkodeID1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID1)
            Me.columnTakstkodeID2 = New Global.System.Data.DataColumn("TakstkodeID2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID2)
            Me.columnTakstkodeID3 = New Global.System.Data.DataColumn("TakstkodeID3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID3)
            Me.columnTakstkodeID4 = New Global.System.Data.DataColumn("TakstkodeID4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID4)
            Me.columnTakstkodeID5 = New Global.System.Data.DataColumn("TakstkodeID5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID5)
            Me.columnTakstkodeID6 = New Global.System.Data.DataColumn("TakstkodeID6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID6)
            Me.columnTakstkodeID7 = New Global.System.Data.DataColumn("TakstkodeID7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID7)
            Me.columnTakstkodeID8 = New Global.System.Data.DataColumn("TakstkodeID8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID8)
            Me.columnTakstkodeID9 = New Global.System.Data.DataColumn("TakstkodeID9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID9)
            Me.columnTakstkodeID10 = New Global.System.Data.DataColumn("TakstkodeID10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID10)
            Me.columnTakstkodeID11 = New Global.System.Data.DataColumn("TakstkodeID11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID11)
            Me.columnTakstkodeID12 = New Global.System.Data.DataColumn("TakstkodeID12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID12)
            Me.columnTakstkodeID13 = New Global.System.Data.DataColumn("TakstkodeID13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID13)
            Me.columnReffusjonsTakst = New Global.System.Data.DataColumn("ReffusjonsTakst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst)
            Me.columnReffusjonsTakst1 = New Global.System.Data.DataColumn("ReffusjonsTakst1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst1)
            Me.columnReffusjonsTakst2 = New Global.System.Data.DataColumn("ReffusjonsTakst2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst2)
            Me.columnReffusjonsTakst3 = New Global.System.Data.DataColumn("ReffusjonsTakst3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst3)
            Me.columnReffusjonsTakst4 = New Global.System.Data.DataColumn("ReffusjonsTakst4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst4)
            Me.columnReffusjonsTakst5 = New Global.System.Data.DataColumn("ReffusjonsTakst5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst5)
            Me.columnReffusjonsTakst6 = New Global.System.Data.DataColumn("ReffusjonsTakst6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst6)
            Me.columnReffusjonsTakst7 = New Global.System.Data.DataColumn("ReffusjonsTakst7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst7)
            Me.columnReffusjonsTakst8 = New Global.System.Data.DataColumn("ReffusjonsTakst8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst8)
            Me.columnReffusjonsTakst9 = New Global.System.Data.DataColumn("ReffusjonsTakst9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst9)
            Me.columnReffusjonsTakst10 = New Global.System.Data.DataColumn("ReffusjonsTakst10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst10)
            Me.columnReffusjonsTakst11 = New Global.System.Data.DataColumn("ReffusjonsTakst11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst11)
            Me.columnReffusjonsTakst12 = New Global.System.Data.DataColumn("ReffusjonsTakst12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst12)
            Me.columnReffusjonsTakst13 = New Global.System.Data.DataColumn("ReffusjonsTakst13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst13)
            Me.columnTillegg = New Global.System.Data.DataColumn("Tillegg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg)
            Me.columnTillegg1 = New Global.System.Data.DataColumn("Tillegg1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg1)
            Me.columnTillegg2 = New Global.System.Data.DataColumn("Tillegg2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg2)
            Me.columnTillegg3 = New Global.System.Data.DataColumn("Tillegg3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg3)
            Me.columnTillegg4 = New Global.System.Data.DataColumn("Tillegg4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg4)
            Me.columnTillegg5 = New Global.System.Data.DataColumn("Tillegg5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg5)
            Me.columnTillegg6 = New Global.System.Data.DataColumn("Tillegg6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg6)
            Me.columnTillegg7 = New Global.System.Data.DataColumn("Tillegg7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg7)
            Me.columnTillegg8 = New Global.System.Data.DataColumn("Tillegg8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg8)
            Me.columnTillegg9 = New Global.System.Data.DataColumn("Tillegg9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg9)
            Me.columnTillegg10 = New Global.System.Data.DataColumn("Tillegg10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg10)
            Me.columnTillegg11 = New Global.System.Data.DataColumn("Tillegg11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg11)
            Me.columnTillegg12 = New Global.System.Data.DataColumn("Tillegg12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg12)
            Me.columnTillegg13 = New Global.System.Data.DataColumn("Tillegg13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg13)
            Me.columnBehandlingsTid = New Global.System.Data.DataColumn("BehandlingsTid", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehandlingsTid)
            Me.columnBTillegg_for_ubekv_arb_tid = New Global.System.Data.DataColumn("BTillegg for ubekv arb tid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTillegg_for_ubekv_arb_tid)
            Me.columnTilleggForUbekvemArbTid = New Global.System.Data.DataColumn("TilleggForUbekvemArbTid", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTilleggForUbekvemArbTid)
            Me.columnSum_refusjon = New Global.System.Data.DataColumn("Sum refusjon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_refusjon)
            Me.columnPasientAndel = New Global.System.Data.DataColumn("PasientAndel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasientAndel)
            Me.columnHar_betalt = New Global.System.Data.DataColumn("Har betalt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHar_betalt)
            Me._column_Tillegg = New Global.System.Data.DataColumn("+Tillegg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._column_Tillegg.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_Tillegg")
            Me._column_Tillegg.ExtendedProperties.Add("Generator_UserColumnName", "+Tillegg")
            MyBase.Columns.Add(Me._column_Tillegg)
            Me.columnAvregnet = New Global.System.Data.DataColumn("Avregnet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvregnet)
            Me.columnAvregnetDato = New Global.System.Data.DataColumn("AvregnetDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvregnetDato)
            Me.columnTakst0 = New Global.System.Data.DataColumn("Takst0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst0)
            Me.columnTakst1 = New Global.System.Data.DataColumn("Takst1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst1)
            Me.columnTakst2 = New Global.System.Data.DataColumn("Takst2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst2)
            Me.columnTakst3 = New Global.System.Data.DataColumn("Takst3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst3)
            Me.columnTakst4 = New Global.System.Data.DataColumn("Takst4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst4)
            Me.columnTakst5 = New Global.System.Data.DataColumn("Takst5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst5)
            Me.columnTakst6 = New Global.System.Data.DataColumn("Takst6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst6)
            Me.columnTakst7 = New Global.System.Data.DataColumn("Takst7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst7)
            Me.columnTakst8 = New Global.System.Data.DataColumn("Takst8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst8)
            Me.columnTakst9 = New Global.System.Data.DataColumn("Takst9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst9)
            Me.columnTakst10 = New Global.System.Data.DataColumn("Takst10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst10)
            Me.columnTakst11 = New Global.System.Data.DataColumn("Takst11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst11)
            Me.columnTakst12 = New Global.System.Data.DataColumn("Takst12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst12)
            Me.columnTakst13 = New Global.System.Data.DataColumn("Takst13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst13)
            Me.columnFriKort = New Global.System.Data.DataColumn("FriKort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFriKort)
            Me.columnBehandlingNr = New Global.System.Data.DataColumn("BehandlingNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehandlingNr)
            Me.columnfrikortBoo = New Global.System.Data.DataColumn("frikortBoo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrikortBoo)
            Me.columnrekv_antal = New Global.System.Data.DataColumn("rekv_antal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrekv_antal)
            Me.columngruppe = New Global.System.Data.DataColumn("gruppe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngruppe)
            Me.columnreisetlg = New Global.System.Data.DataColumn("reisetlg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreisetlg)
            Me.columnkmg = New Global.System.Data.DataColumn("kmg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkmg)
            Me.columnBehandlingsType = New Global.System.Data.DataColumn("BehandlingsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehandlingsType)
            Me.columnManuellterapi = New Global.System.Data.DataColumn("Manuellterapi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManuellterapi)
            Me.columnBehType = New Global.System.Data.DataColumn("BehType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehType)
            Me.columnMoteID = New Global.System.Data.DataColumn("MoteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoteID)
            Me.columnLaasNr = New Global.System.Data.DataColumn("LaasNr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaasNr)
            Me.columnTakstkodeID14 = New Global.System.Data.DataColumn("TakstkodeID14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID14)
            Me.columnTakstkodeID15 = New Global.System.Data.DataColumn("TakstkodeID15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakstkodeID15)
            Me.columnReffusjonsTakst14 = New Global.System.Data.DataColumn("ReffusjonsTakst14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst14)
            Me.columnReffusjonsTakst15 = New Global.System.Data.DataColumn("ReffusjonsTakst15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReffusjonsTakst15)
            Me.columnTillegg14 = New Global.System.Data.DataColumn("Tillegg14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg14)
            Me.columnTillegg15 = New Global.System.Data.DataColumn("Tillegg15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillegg15)
            Me.columnTakst14 = New Global.System.Data.DataColumn("Takst14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst14)
            Me.columnTakst15 = New Global.System.Data.DataColumn("Takst15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakst15)
            Me.columnMerknad = New Global.System.Data.DataColumn("Merknad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerknad)
            Me.columnGUIDnr = New Global.System.Data.DataColumn("GUIDnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUIDnr)
            Me.columnHonTakst = New Global.System.Data.DataColumn("HonTakst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst)
            Me.columnHonTakst1 = New Global.System.Data.DataColumn("HonTakst1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst1)
            Me.columnHonTakst2 = New Global.System.Data.DataColumn("HonTakst2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst2)
            Me.columnHonTakst3 = New Global.System.Data.DataColumn("HonTakst3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst3)
            Me.columnHonTakst4 = New Global.System.Data.DataColumn("HonTakst4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst4)
            Me.columnHonTakst5 = New Global.System.Data.DataColumn("HonTakst5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst5)
            Me.columnHonTakst6 = New Global.System.Data.DataColumn("HonTakst6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst6)
            Me.columnHonTakst7 = New Global.System.Data.DataColumn("HonTakst7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst7)
            Me.columnHonTakst8 = New Global.System.Data.DataColumn("HonTakst8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst8)
            Me.columnHonTakst9 = New Global.System.Data.DataColumn("HonTakst9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst9)
            Me.columnHonTakst10 = New Global.System.Data.DataColumn("HonTakst10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst10)
            Me.columnHonTakst11 = New Global.System.Data.DataColumn("HonTakst11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst11)
            Me.columnHonTakst12 = New Global.System.Data.DataColumn("HonTakst12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst12)
            Me.columnHonTakst13 = New Global.System.Data.DataColumn("HonTakst13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst13)
            Me.columnHonTakst14 = New Global.System.Data.DataColumn("HonTakst14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst14)
            Me.columnHonTakst15 = New Global.System.Data.DataColumn("HonTakst15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonTakst15)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnTakstkodeID.MaxLength = 7
            Me.columnTakstkodeID1.MaxLength = 7
            Me.columnTakstkodeID2.MaxLength = 7
            Me.columnTakstkodeID3.MaxLength = 7
            Me.columnTakstkodeID4.MaxLength = 7
            Me.columnTakstkodeID5.MaxLength = 7
            Me.columnTakstkodeID6.MaxLength = 7
            Me.columnTakstkodeID7.MaxLength = 7
            Me.columnTakstkodeID8.MaxLength = 7
            Me.columnTakstkodeID9.MaxLength = 7
            Me.columnTakstkodeID10.MaxLength = 7
            Me.columnTakstkodeID11.MaxLength = 7
            Me.columnTakstkodeID12.MaxLength = 7
            Me.columnTakstkodeID13.MaxLength = 7
            Me.columnTakst0.MaxLength = 50
            Me.columnTakst1.MaxLength = 50
            Me.columnTakst2.MaxLength = 50
            Me.columnTakst3.MaxLength = 50
            Me.columnTakst4.MaxLength = 50
            Me.columnTakst5.MaxLength = 50
            Me.columnTakst6.MaxLength = 50
            Me.columnTakst7.MaxLength = 50
            Me.columnTakst8.MaxLength = 50
            Me.columnTakst9.MaxLength = 50
            Me.columnTakst10.MaxLength = 50
            Me.columnTakst11.MaxLength = 50
            Me.columnTakst12.MaxLength = 50
            Me.columnTakst13.MaxLength = 50
            Me.columnTakstkodeID14.MaxLength = 7
            Me.columnTakstkodeID15.MaxLength = 7
            Me.columnTakst14.MaxLength = 50
            Me.columnTakst15.MaxLength = 50
            Me.columnMerknad.MaxLength = 536870910
            Me.columnGUIDnr.MaxLength = 36
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newtbl_BehandlingRow() As tbl_BehandlingRow
            Return CType(Me.NewRow,tbl_BehandlingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_BehandlingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_BehandlingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_BehandlingRowChanged(Me, New tbl_BehandlingRowChangeEvent(CType(e.Row,tbl_BehandlingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_BehandlingRowChanging(Me, New tbl_BehandlingRowChangeEvent(CType(e.Row,tbl_BehandlingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_BehandlingRowDeleted(Me, New tbl_BehandlingRowChangeEvent(CType(e.Row,tbl_BehandlingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_BehandlingRowDeleting(Me, New tbl_BehandlingRowChangeEvent(CType(e.Row,tbl_BehandlingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removetbl_BehandlingRow(ByVal row As tbl_BehandlingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ATDataSet = New ATDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_BehandlingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
