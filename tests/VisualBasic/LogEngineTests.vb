Imports System.IO
Imports AlraVio.Tests
Imports LogData.LogDataSetTableAdapters
Imports Xunit

Public Class LogEngineTests

    ''' <summary>Events of codes 1-3 for two users and two patients over two months; the last two lie before the
    ''' viewer's default period (the last month).</summary>
    Private Shared ReadOnly Hendelser As String() = {
        Rad(-3, "10:00:00", 1, "ola", 5), Rad(-2, "11:00:00", 2, "ola", 5), Rad(-1, "12:00:00", 3, "kari", 7),
        Rad(-1, "13:00:00", 1, "kari", 7), Rad(-45, "09:00:00", 3, "kari", 5), Rad(-50, "09:00:00", 1, "ola", 7)}

    Private Shared Function Rad(dager As Integer, klokke As String, kode As Integer, bruker As String, pasient As Integer) As String
        Return String.Format("('{0:yyyy-MM-dd} {1}', {2}, '{3}', {4})", Date.Today.AddDays(dager), klokke, kode, bruker, pasient)
    End Function

    ''' <summary>The viewer, and the log where its setting looks: Data/ under the folder it runs in.</summary>
    Private Shared Function NyInstallasjon(ParamArray rader As String()) As Installasjon
        Dim inst As New Installasjon()
        Dim logg = Path.Combine(inst.Rot, "Data", "log.mde")
        Directory.CreateDirectory(Path.GetDirectoryName(logg))
        Dim sql = File.ReadAllText(Path.Combine(Installasjon.Db, "log.sql"))
        If rader.Length > 0 Then sql &= "INSERT INTO log VALUES " & String.Join(", ", rader) & ";"
        Installasjon.Sql(logg, sql)
        Return inst
    End Function

    ''' <summary>How many labels of the shown report read this (the viewer shows each text box as a window).</summary>
    Private Shared Function Antall(tekst As String) As Integer
        Return Skjerm.Xdotool("search --name """ & tekst & """").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    ''' <summary>Starts the viewer as the front end does and double-clicks the tree's row nr (from 0, the nodes expanded).</summary>
    Private Shared Sub VisRapport(inst As Installasjon, nr As Integer, Optional pasient As String = Nothing)
        inst.Start("LogEngine.exe", "yeah")
        Dim tre = Skjerm.FinnVindu("^RadTreeView1$")
        If pasient IsNot Nothing Then
            ' The patient number box lies right of its label.
            Skjerm.Klikk(Skjerm.FinnVindu("^Pasient nr$"), 110, 6)
            Skjerm.Skriv(pasient)
        End If
        Skjerm.DobbeltKlikk(tre, 60, 10 + 16 * nr)
        Skjerm.FinnVindu("^Tidpunkt$")
    End Sub

    <Fact>
    Public Sub AuthorisedUseShowsCodesOneAndTwoOfThePeriodWithUserAndText()
        Using inst = NyInstallasjon(Hendelser)
            VisRapport(inst, 1)
            Assert.Equal(1, Antall("^Autorisert Bruk$"))
            Assert.Equal({2, 1, 2, 1, 0}, {Antall("^ola$"), Antall("^kari$"), Antall("^Vellykket p.*logging$"), Antall("^Avlogging$"), Antall("^Mislykket p.*logging$")})
            Assert.Equal(1, Antall("^" & Date.Today.AddDays(-3).ToString("dd.MM.yyyy") & " 10:00:00$"))
        End Using
    End Sub

    <Fact>
    Public Sub FailedLoginsShowCodeThreeOfThePeriod()
        Using inst = NyInstallasjon(Hendelser)
            VisRapport(inst, 2)
            Assert.Equal(1, Antall("^Ugyldig p.*logging$"))
            Assert.Equal({0, 1, 1}, {Antall("^ola$"), Antall("^kari$"), Antall("^Mislykket p.*logging$")})
        End Using
    End Sub

    <Fact>
    Public Sub AllAccessEventsShowWhatTheFiltersKeep()
        Using inst = NyInstallasjon(Hendelser)
            VisRapport(inst, 3)
            Assert.Equal(1, Antall("^Tilgangs Rapport$"))
            ' Not like 1 and below 3.
            Assert.Equal({1, 0, 1}, {Antall("^ola$"), Antall("^kari$"), Antall("^Avlogging$")})
        End Using
    End Sub

    <Fact>
    Public Sub PatientEventsShowTheGivenPatientsEventsOfThePeriod()
        Using inst = NyInstallasjon(Hendelser)
            VisRapport(inst, 5, "7")
            Assert.Equal(1, Antall("^Pasient hendelser$"))
            Assert.Equal({0, 2, 1, 1}, {Antall("^ola$"), Antall("^kari$"), Antall("^Mislykket p.*logging$"), Antall("^Vellykket p.*logging$")})
        End Using
    End Sub

    <Fact>
    Public Sub OmShowsTheAboutBoxAndAvsluttEnds()
        Using inst = NyInstallasjon(), p = inst.Start("LogEngine.exe", "yeah")
            Dim verktoy = Skjerm.FinnVindu("^ToolStrip1$")
            Skjerm.Klikk(verktoy, 92, 12)
            Skjerm.Klikk(Skjerm.FinnVindu("^Om LogEngine$"), 5, 5)
            Skjerm.Klikk(Skjerm.FinnVindu("^OK$"), 5, 5)
            Skjerm.Klikk(verktoy, 40, 12)
            Assert.True(p.WaitForExit(10000))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutTheFrontEndsArgumentTheViewerCloses()
        Using inst = NyInstallasjon()
            inst.Kjor("LogEngine.exe")
        End Using
    End Sub

    ''' <summary>The adapter's period runs from FOM to TOM, both included; GetDataByD keeps the patient's rows.</summary>
    <Fact>
    Public Sub TheAdapterSelectsThePeriodAndThePatient()
        Dim dag = Date.Today.AddDays(-10)
        Dim fom = dag.ToString("yyyy-MM-dd")
        Using inst = NyInstallasjon("('" & fom & " 00:00:00', 1, 'ola', 5)", "('" & fom & " 23:59:59', 2, 'ola', 7)",
                                    "('" & dag.AddDays(-1).ToString("yyyy-MM-dd") & " 23:59:59', 1, 'ola', 5)", "('" & dag.AddDays(1).ToString("yyyy-MM-dd") & " 00:00:00', 1, 'ola', 5)")
            Dim mappe = Environment.CurrentDirectory
            Environment.CurrentDirectory = inst.Rot
            Try
                Dim adapter As New logTableAdapter()
                Dim tabell = adapter.GetData(dag, dag.AddSeconds(86399))
                Assert.Equal({1, 2}, tabell.Select(Function(r) CInt(r("B"))))
                Dim pasient = adapter.GetDataByD(dag, dag.AddSeconds(86399), 7)
                Assert.Equal({7}, pasient.Select(Function(r) CInt(r("D"))))
                Assert.Equal(0, adapter.GetDataByD(dag, dag.AddSeconds(86399), 6).Count)
            Finally
                Environment.CurrentDirectory = mappe
            End Try
        End Using
    End Sub
End Class
