Imports System.IO
Imports AlraVio.Tests
Imports Xunit

Public Class TakstregisterEditorTests

    ''' <summary>Codes for two dates of user group 1 and one of group 2, and two remark groups of the later date.</summary>
    Private Const Register As String = "
INSERT INTO [tbl_BehandlingsSerie Takstregister] (Takstkode, [Takst beskrivelse], HonorarTakst, ReffusjonsTakst, Tillegg, Minutter, FraDato, IndBehFormGruppe, Brukertype, Ugyldig, Gyldig, Merknad, Repitisjon, SerieRepitisjon, Krever, FullBeskrivelse) VALUES
 ('A2a', 'Behandling', 350.5, 200.25, 0, 30, '2024-01-01 00:00:00', 1, 1, '', '', '', 0, -1, '', ''),
 ('A2a', 'Behandling', 360, 210, 0, 30, '2024-07-01 00:00:00', 1, 1, '', '', '', 0, -1, '', ''),
 ('B1', 'Gruppe to', 100, 50, 0, 30, '2024-07-01 00:00:00', 1, 2, '', '', '', 0, 0, '', '');
INSERT INTO tbl_BehandlingsSerie_Takstregister_M VALUES ('2024-07-01 00:00:00', 1, 'M1', 'Gjelder barn'), ('2024-07-01 00:00:00', 1, 'M2', 'Krever henvisning');"

    Private Const Honorarer As String = "SELECT Takstkode || ' ' || substr(FraDato, 1, 10) || ' ' || Brukertype || ' ' || HonorarTakst || ' ' || Merknad FROM [tbl_BehandlingsSerie Takstregister] ORDER BY Brukertype, FraDato, Takstkode;"

    ''' <summary>The editor with its files, and the main data file where its setting looks: Data/ under the folder it runs in.</summary>
    Private Shared Function NyInstallasjon(ByRef data As String) As Installasjon
        Dim inst As New Installasjon()
        For Each fil In {"TakstregisterEditor.exe.config", "Brukergrupper.txt"}
            File.Copy(Path.Combine(Installasjon.Bin, fil), inst.Sti(fil))
        Next
        data = Path.Combine(inst.Rot, "Data", "EldaLix_Data3.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(data))
        Installasjon.Sql(data, File.ReadAllText(Path.Combine(Installasjon.Db, "EldaLix_Data3.sql")) & Register)
        Return inst
    End Function

    Private Shared Sub Vent()
        Threading.Thread.Sleep(1500)
    End Sub

    <Fact>
    Public Sub ANewCodeIsCheckedAndSavedForTheShownDate()
        Dim data = ""
        Using inst = NyInstallasjon(data), p = inst.Start("TakstregisterEditor.exe", "brukertype=1")
            Skjerm.FinnVindu("^Takstregister$")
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
            Assert.Equal("A3|Ny behandling|2024-07-01 00:00:00|1|0", Installasjon.Sql(data, "SELECT Takstkode, [Takst beskrivelse], FraDato, Brukertype, HonorarTakst FROM [tbl_BehandlingsSerie Takstregister] WHERE Takstkode = 'A3';"))
            p.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub ADoubleClickedCodeAndItsRemarkGroupsAreSavedAfterTheOverwriteQuestion()
        Dim data = ""
        Using inst = NyInstallasjon(data), p = inst.Start("TakstregisterEditor.exe", "brukertype=1")
            Dim vindu = Skjerm.FinnVindu("^Takstregister$")
            Diagnostics.Process.Start("xdotool", "mousemove --window " & vindu & " 20 60 click --repeat 2 --delay 80 1").WaitForExit()
            Skjerm.FinnVindu("^Rediger takstkode$")
            ' Tick both remark groups and describe them.
            Skjerm.Klikk(Skjerm.FinnVindu("^Vis\.\.\.$"), 5, 5)
            Dim merknader = Skjerm.FinnVindu("^Merknader$")
            For Each gruppe In {New With {.Y = 43, .Tekst = "Bare barn"}, New With {.Y = 57, .Tekst = "Med henvisning"}}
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
            Assert.Contains("A2a 2024-07-01 1 360 M1,M2", Installasjon.Sql(data, Honorarer))
            Assert.Equal("M1|Bare barn" & vbLf & "M2|Med henvisning", Installasjon.Sql(data, "SELECT MType, Beskrivelse FROM tbl_BehandlingsSerie_Takstregister_M ORDER BY MType;"))

            ' The groups come back ticked: saved again unchanged they stay chosen.
            Skjerm.Klikk(Skjerm.FinnVindu("^Vis\.\.\.$"), 5, 5)
            Skjerm.Klikk(Skjerm.FinnVindu("^Merknader$"), 662, 25)
            Vent()
            Installasjon.Sql(data, "UPDATE [tbl_BehandlingsSerie Takstregister] SET Merknad = '';")
            Skjerm.Klikk(Skjerm.FinnVindu("^&Lagre$"), 5, 5)
            Skjerm.FinnVindu("^Overskrive data\?$")
            Skjerm.Klikk(Skjerm.FinnVindu("^Yes$"), 5, 5)
            Vent()
            Assert.Contains("A2a 2024-07-01 1 360 M1,M2", Installasjon.Sql(data, Honorarer))
            p.Kill()
        End Using
    End Sub

End Class
