Imports System.IO
Imports AlraVio.Tests
Imports Xunit

Public Class NokkeltallTests

    ''' <summary>Three patients; their series (one full-refund treatment, one referred by a first-line and one by a
    ''' second-line institution, one on sick leave) and treatments of types 1 and 2 by therapist 1 in January and February
    ''' 2026, one at home; and treatments the queries leave out: type 3, therapist 2, not taken along, a series not
    ''' settled per treatment, December.</summary>
    Private Const Data As String = "
INSERT INTO tbl_Pasienter (ID, Fødselsdato, Kjønn, KommuneNr) VALUES (1, '1980-01-01 00:00:00', 'K', '0301'), (2, '1990-05-05 00:00:00', 'M', '4601'), (3, '2000-02-02 00:00:00', 'K', '1103');
INSERT INTO [tbl_BehandlingsSerie HenvisendeInstitusjon] (ID, Linje1, Linje2) VALUES (1, -1, 0), (2, 0, -1);
INSERT INTO tbl_BehandlingsSerie (ID, avregnSTKvis, HenvistInstitusjonID, SykemeldtUnderBehandling) VALUES (1, -1, 1, 1), (2, -1, 2, 0), (3, -1, NULL, 0), (4, 0, NULL, 0);
INSERT INTO tbl_Behandling (BehandlingsSerieID, PasientID, BehandlingsDato, BehandlingsKlokke, BehandlingsTid, BehType, TerapeutID, taDenneMed, Sted, Fribehandling) VALUES
 (1, 1, '2026-01-10 00:00:00', '1899-12-30 09:00:00', 30, 1, 1, -1, 0, 0),
 (1, 1, '2026-01-20 00:00:00', '1899-12-30 10:00:00', 45, 2, 1, -1, 0, 0),
 (2, 2, '2026-02-05 00:00:00', '1899-12-30 11:00:00', 30, 1, 1, -1, -1, 0),
 (3, 3, '2026-02-10 00:00:00', '1899-12-30 12:00:00', 60, 2, 1, -1, 0, -1),
 (3, 3, '2026-02-12 00:00:00', '1899-12-30 12:00:00', 30, 3, 1, -1, 0, 0),
 (1, 1, '2026-02-15 00:00:00', '1899-12-30 12:00:00', 30, 1, 2, -1, 0, 0),
 (2, 2, '2026-01-05 00:00:00', '1899-12-30 12:00:00', 30, 1, 1, 0, 0, 0),
 (4, 3, '2026-01-15 00:00:00', '1899-12-30 12:00:00', 30, 1, 1, -1, 0, 0),
 (1, 1, '2025-12-20 00:00:00', '1899-12-30 12:00:00', 30, 1, 1, -1, 0, 0);"

    ''' <summary>Runs statements in the Access stand-in, with both adapters created, on the main data file where their
    ''' setting looks: Data/ under the folder Access runs in.</summary>
    Private Shared Function Kjor(ParamArray setninger As String()) As String
        Using inst As New Installasjon()
            Dim fil = Path.Combine(inst.Rot, "Data", "EldaLix_Data3.mdb")
            Directory.CreateDirectory(Path.GetDirectoryName(fil))
            Installasjon.Sql(fil, File.ReadAllText(Path.Combine(Installasjon.Db, "EldaLix_Data3.sql")) & Data)
            Dim alle As New List(Of String) From {
                "Set n = CreateObject(""MIVIFEN.DataSets.ATDataSetTableAdapters.NokkeltallTableAdapter"")",
                "Set b = CreateObject(""MIVIFEN.DataSets.ATDataSetTableAdapters.BehandlingerTableAdapter"")"}
            alle.AddRange(setninger)
            Dim ut = inst.Access(alle.ToArray())
            Return ut.Substring(ut.IndexOf(vbLf, ut.IndexOf("Åpnet")) + 1).Replace(vbCr, "").Trim()
        End Using
    End Function

    <Fact>
    Public Sub EachQuerySelectsItsPatientsAndTheTreatmentsAreListedAndCounted()
        Const Utvalg = """2026-01-01"", ""2026-02-28"", 1, 1, 2"
        Const Behandlinger = """2026-01-01"", ""2026-02-28"", 1, 2, 1"
        Dim ut = Kjor("Print n.GetData(" & Utvalg & ")", "Print ""-""", "Print n.GetDataByBehandlingsSted(" & Utvalg & ")", "Print ""-""",
                      "Print n.GetDataByFullRef(" & Utvalg & ")", "Print ""-""", "Print n.GetDataByLinje1(" & Utvalg & ")", "Print ""-""",
                      "Print n.GetDataByLinje2(" & Utvalg & ")", "Print ""-""", "Print n.GetDataBySykemeldt(" & Utvalg & ")", "Print ""-""",
                      "Print b.GetData(" & Behandlinger & ")", "Print b.AntallBehandlinger(" & Behandlinger & ")")
        Assert.Equal("1, 01.01.1980 00:00:00, K, 0301, " & vbLf & "2, 05.05.1990 00:00:00, M, 4601, " & vbLf & "3, 02.02.2000 00:00:00, K, 1103, " & vbLf & "-" & vbLf &
                     "1, 01.01.1980 00:00:00, K, 0301, " & vbLf & "3, 02.02.2000 00:00:00, K, 1103, " & vbLf & "-" & vbLf &
                     "3, 02.02.2000 00:00:00, K, 1103, " & vbLf & "-" & vbLf &
                     "1, 01.01.1980 00:00:00, K, , 1" & vbLf & "-" & vbLf &
                     "2, 05.05.1990 00:00:00, M, , 0" & vbLf & "-" & vbLf &
                     "1, 01.01.1980 00:00:00, K, , 1" & vbLf & "2, 05.05.1990 00:00:00, M, , 0" & vbLf & "3, 02.02.2000 00:00:00, K, , 0" & vbLf & "-" & vbLf &
                     "10.01.2026 00:00:00, 30.12.1899 09:00:00, 30" & vbLf & "20.01.2026 00:00:00, 30.12.1899 10:00:00, 45" & vbLf &
                     "05.02.2026 00:00:00, 30.12.1899 11:00:00, 30" & vbLf & "10.02.2026 00:00:00, 30.12.1899 12:00:00, 60" & vbLf & "4", ut)
    End Sub

    ''' <summary>The period holds its first and last day; the two types are either of them.</summary>
    <Fact>
    Public Sub ThePeriodHoldsBothEndsAndTheTypesAreEither()
        Dim ut = Kjor("Print b.AntallBehandlinger(""2026-01-10"", ""2026-02-10"", 1, 2, 1)", "Print b.AntallBehandlinger(""2026-01-11"", ""2026-02-09"", 1, 2, 1)",
                      "Print b.AntallBehandlinger(""2026-01-01"", ""2026-02-28"", 1, 1, 1)", "Print b.AntallBehandlinger(""2026-01-01"", ""2026-02-28"", 2, 3, 1)",
                      "Print n.GetData(""2026-02-10"", ""2026-02-10"", 1, 2, 2)", "Print n.GetDataBySykemeldt(""2026-01-20"", ""2026-01-20"", 1, 2, 2)")
        Assert.Equal("4" & vbLf & "2" & vbLf & "2" & vbLf & "3" & vbLf & "3, 02.02.2000 00:00:00, K, 1103, " & vbLf & "1, 01.01.1980 00:00:00, K, , 1", ut)
    End Sub
End Class
