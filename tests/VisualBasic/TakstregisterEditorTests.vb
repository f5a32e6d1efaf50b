Imports System.IO
Imports AlraVio.Tests
Imports Xunit

Public Class TakstregisterEditorTests

    ''' <summary>Codes for two dates of user group 1 (two codes on the later) and two of group 2, and three remark groups of group 1's later date.</summary>
    Private Const Register As String = "
INSERT INTO [tbl_BehandlingsSerie Takstregister] (Takstkode, [Takst beskrivelse], HonorarTakst, ReffusjonsTakst, Tillegg, Minutter, FraDato, IndBehFormGruppe, Brukertype, Ugyldig, Gyldig, Merknad, Repitisjon, SerieRepitisjon, Krever, FullBeskrivelse) VALUES
 ('A2a', 'Behandling', 350.5, 200.25, 0, 30, '2024-01-01 00:00:00', 1, 1, '', '', '', 0, -1, '', ''),
 ('A2a', 'Behandling', 360, 210, 0, 30, '2024-07-01 00:00:00', 1, 1, '', '', '', 0, -1, '', ''),
 ('A2b', 'Lang behandling', 460, 310, 0, 45, '2024-07-01 00:00:00', 1, 1, '', '', '', 0, -1, '', ''),
 ('B1', 'Gruppe to', 90, 40, 0, 30, '2024-01-01 00:00:00', 1, 2, '', '', '', 0, 0, '', ''),
 ('B1', 'Gruppe to', 100, 50, 0, 30, '2024-04-01 00:00:00', 1, 2, '', '', '', 0, 0, '', '');
INSERT INTO tbl_BehandlingsSerie_Takstregister_M VALUES ('2024-07-01 00:00:00', 1, 'M1', 'Gjelder barn'), ('2024-07-01 00:00:00', 1, 'M11', 'Gjelder eldre'), ('2024-07-01 00:00:00', 1, 'M2', 'Krever henvisning');"

    Private Const Honorarer As String = "SELECT Takstkode || ' ' || substr(FraDato, 1, 10) || ' ' || Brukertype || ' ' || HonorarTakst || ' ' || Merknad FROM [tbl_BehandlingsSerie Takstregister] ORDER BY Brukertype, FraDato, Takstkode;"

    ''' <summary>The editor with its files, a third user group without codes, and the main data file where its setting looks: Data/ under the folder it runs in.</summary>
    Private Shared Function NyInstallasjon(ByRef data As String) As Installasjon
        Dim inst As New Installasjon()
        For Each fil In {"TakstregisterEditor.exe.config", "Brukergrupper.txt"}
            File.Copy(Path.Combine(Installasjon.Bin, fil), inst.Sti(fil))
        Next
        File.AppendAllText(inst.Sti("Brukergrupper.txt"), "3;Kiropraktor" & vbCrLf)
        data = Path.Combine(inst.Rot, "Data", "EldaLix_Data3.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(data))
        Installasjon.Sql(data, File.ReadAllText(Path.Combine(Installasjon.Db, "EldaLix_Data3.sql")) & Register)
        Return inst
    End Function

    Private Shared Sub Vent()
        Threading.Thread.Sleep(1500)
    End Sub

    ''' <summary>Picks entry nr (from 0) of the drop-down list whose arrow is at (x, 12) in the main window.</summary>
    Private Shared Sub Velg(vindu As String, x As Integer, nr As Integer)
        Skjerm.Klikk(vindu, x, 12)
        Skjerm.Klikk(vindu, x - 69, 36 + 20 * nr)
        Vent()
    End Sub

    ''' <summary>Types a new fee into the first row, in the column at x.</summary>
    Private Shared Sub SkrivHonorar(vindu As String, x As Integer, honorar As String)
        ' Two clicks, apart so that they make no double-click: the first may only bring the focus back to the grid.
        Skjerm.Klikk(vindu, x, 60)
        Threading.Thread.Sleep(700)
        Skjerm.Klikk(vindu, x, 60)
        Skjerm.Skriv(honorar)
    End Sub

    ''' <summary>Types a new fee into the first row and saves it with "Lagre endringer".</summary>
    Private Shared Sub EndreHonorar(vindu As String, x As Integer, honorar As String)
        SkrivHonorar(vindu, x, honorar)
        Skjerm.Tast("alt+l")
        Vent()
    End Sub

    <Fact>
    Public Sub TheCodesOfADateAndUserGroupShowAndAnEditIsSaved()
        Dim data = ""
        Using inst = NyInstallasjon(data), p = inst.Start("TakstregisterEditor.exe", "brukertype=2")
            Dim vindu = Skjerm.FinnVindu("^Takstregister$")
            Vent()
            ' The latest date of the group it starts with shows first.
            EndreHonorar(vindu, 420, "105")
            ' The user group list lies past the window's designed width. Each group lists its own dates, latest first.
            Skjerm.Xdotool("windowsize " & vindu & " 1000 403")
            Velg(vindu, 816, 0)
            EndreHonorar(vindu, 560, "365")
            Velg(vindu, 587, 1)
            EndreHonorar(vindu, 560, "355")
            Velg(vindu, 816, 1)
            Velg(vindu, 587, 1)
            EndreHonorar(vindu, 560, "95")
            Assert.Equal("A2a 2024-01-01 1 355 " & vbLf & "A2a 2024-07-01 1 365 " & vbLf & "A2b 2024-07-01 1 460 " & vbLf & "B1 2024-01-01 2 95 " & vbLf & "B1 2024-04-01 2 105", Installasjon.Sql(data, Honorarer))
        End Using
    End Sub

    <Fact>
    Public Sub ANewCodeIsCheckedAndSavedForTheShownDate()
        Dim data = ""
        Using inst = NyInstallasjon(data), p = inst.Start("TakstregisterEditor.exe", "brukertype=2")
            Dim vindu = Skjerm.FinnVindu("^Takstregister$")
            Skjerm.Tast("alt+n")
            Skjerm.FinnVindu("^Registrer ny takstkode$")
            Dim lagre = Skjerm.FinnVindu("^&Lagre$")
            ' No code, then no description: each is refused with a message and nothing is written.
            Skjerm.Klikk(lagre, 5, 5)
            Skjerm.FinnVindu("^Feil i data$")
            Skjerm.Tast("Return")
            Skjerm.Klikk(Skjerm.FinnVindu("^<takstkode>$"), 5, 5)
            Skjerm.Skriv("A3")
            Skjerm.Klikk(lagre, 5, 5)
            Skjerm.FinnVindu("^Feil i data$")
            Skjerm.Tast("Return")
            Assert.DoesNotContain("A3", Installasjon.Sql(data, Honorarer))
            Skjerm.Klikk(Skjerm.FinnVindu("^<skriv inn takstbeskrivelse her>$"), 5, 5)
            Skjerm.Skriv("Ny behandling")
            Skjerm.Klikk(lagre, 5, 5)
            Vent()
            Assert.Equal("A3|Ny behandling|2024-04-01 00:00:00|2|0", Installasjon.Sql(data, "SELECT Takstkode, [Takst beskrivelse], FraDato, Brukertype, HonorarTakst FROM [tbl_BehandlingsSerie Takstregister] WHERE Takstkode = 'A3';"))

            ' A group without codes shows none of the last group's; its first code keeps the form's date and then shows.
            Skjerm.Lukk(Skjerm.FinnVindu("^Registrer ny takstkode$"))
            Skjerm.Xdotool("windowsize " & vindu & " 1000 403")
            Velg(vindu, 816, 2)
            Skjerm.DobbeltKlikk(vindu, 20, 60)
            Vent()
            Skjerm.Klikk(vindu, 78, 12)
            Skjerm.FinnVindu("^Registrer ny takstkode$")
            Skjerm.Klikk(Skjerm.FinnVindu("^<takstkode>$"), 5, 5)
            Skjerm.Skriv("K1")
            Skjerm.Klikk(Skjerm.FinnVindu("^<skriv inn takstbeskrivelse her>$"), 5, 5)
            Skjerm.Skriv("Kiropraktikk")
            Skjerm.Klikk(Skjerm.FinnVindu("^&Lagre$"), 5, 5)
            Vent()
            Assert.Equal("K1|2011-06-09 00:00:00|3", Installasjon.Sql(data, "SELECT Takstkode, FraDato, Brukertype FROM [tbl_BehandlingsSerie Takstregister] WHERE Takstkode = 'K1';"))
            Skjerm.DobbeltKlikk(vindu, 20, 60)
            Skjerm.FinnVindu("^Rediger takstkode$")
        End Using
    End Sub

    <Fact>
    Public Sub ADoubleClickedCodeAndItsRemarkGroupsAreSavedAfterTheOverwriteQuestion()
        Dim data = ""
        Using inst = NyInstallasjon(data), p = inst.Start("TakstregisterEditor.exe", "brukertype=1")
            Dim vindu = Skjerm.FinnVindu("^Takstregister$")
            ' The row header of the second row, which is not the current one.
            Skjerm.DobbeltKlikk(vindu, 20, 82)
            Skjerm.FinnVindu("^Rediger takstkode$")
            ' Tick the last two remark groups and describe them.
            Skjerm.Klikk(Skjerm.FinnVindu("^Vis\.\.\.$"), 5, 5)
            Dim merknader = Skjerm.FinnVindu("^Merknader$")
            For Each gruppe In {New With {.Y = 57, .Tekst = "Bare barn"}, New With {.Y = 71, .Tekst = "Med henvisning"}}
                Skjerm.Klikk(merknader, 29, gruppe.Y)
                Skjerm.Klikk(merknader, 29, gruppe.Y)
                Skjerm.Klikk(merknader, 434, 234)
                Skjerm.Tast("ctrl+a")
                Skjerm.Skriv(gruppe.Tekst)
            Next
            Skjerm.Klikk(merknader, 662, 25)
            Vent()
            ' Saving an existing code asks to overwrite it.
            Skjerm.Klikk(Skjerm.FinnVindu("^&Lagre$"), 5, 5)
            Skjerm.FinnVindu("^Overskrive data\?$")
            Skjerm.Klikk(Skjerm.FinnVindu("^Yes$"), 5, 5)
            Vent()
            Assert.Contains("A2b 2024-07-01 1 460 M11,M2", Installasjon.Sql(data, Honorarer))
            Assert.Equal("M1|Gjelder barn" & vbLf & "M11|Bare barn" & vbLf & "M2|Med henvisning", Installasjon.Sql(data, "SELECT MType, Beskrivelse FROM tbl_BehandlingsSerie_Takstregister_M ORDER BY MType;"))

            ' The groups come back ticked, and M1 within M11 does not: saved again unchanged they stay chosen.
            Skjerm.Klikk(Skjerm.FinnVindu("^Vis\.\.\.$"), 5, 5)
            Skjerm.Klikk(Skjerm.FinnVindu("^Merknader$"), 662, 25)
            Vent()
            Installasjon.Sql(data, "UPDATE [tbl_BehandlingsSerie Takstregister] SET Merknad = '';")
            Skjerm.Klikk(Skjerm.FinnVindu("^&Lagre$"), 5, 5)
            Skjerm.FinnVindu("^Overskrive data\?$")
            Skjerm.Klikk(Skjerm.FinnVindu("^Yes$"), 5, 5)
            Vent()
            Assert.Contains("A2b 2024-07-01 1 460 M11,M2", Installasjon.Sql(data, Honorarer))

            ' A change to the full description alone is asked for on closing, and saved.
            Skjerm.Klikk(Skjerm.FinnVindu("^Rediger takstkode$"), 200, 420)
            Skjerm.Skriv("Hele teksten")
            Skjerm.Klikk(Skjerm.FinnVindu("^L&ukk$"), 5, 5)
            Skjerm.FinnVindu("^Lagre endringer\?$")
            Skjerm.Tast("Return")
            Skjerm.FinnVindu("^Overskrive data\?$")
            Skjerm.Klikk(Skjerm.FinnVindu("^Yes$"), 5, 5)
            Vent()
            Assert.Contains("Hele teksten", Installasjon.Sql(data, "SELECT FullBeskrivelse FROM [tbl_BehandlingsSerie Takstregister] WHERE Takstkode = 'A2b';"))
        End Using
    End Sub

    <Fact>
    Public Sub UnsavedChangesAreAskedForAndWithoutAUserGroupTheProgramEnds()
        Dim data = ""
        Using inst = NyInstallasjon(data)
            Using p = inst.Start("TakstregisterEditor.exe", "brukertype=1")
                Dim vindu = Skjerm.FinnVindu("^Takstregister$")
                Vent()
                Skjerm.Tast("Tab Tab")
                Skjerm.Skriv("999")
                Velg(vindu, 587, 1)
                Skjerm.FinnVindu("^Lagre endringer\?$")
                Skjerm.Tast("Return")
                Vent()
                Assert.Contains("A2a 2024-07-01 1 999", Installasjon.Sql(data, Honorarer))
                ' Closing asks too; "No" closes without saving.
                SkrivHonorar(vindu, 420, "998")
                Skjerm.Lukk(vindu)
                Skjerm.FinnVindu("^Lagre endringer\?$")
                Skjerm.Tast("Tab Return")
                Assert.True(p.WaitForExit(10000))
                Assert.DoesNotContain("998", Installasjon.Sql(data, Honorarer))
                End Using
            ' Kjor fails when the program does not end by itself.
            inst.Kjor("TakstregisterEditor.exe")
        End Using
    End Sub

End Class
