Imports System.IO
Imports System.Xml.Linq
Imports AlraVio.Tests
Imports Xunit

Public Class TakstregisterTests

    ''' <summary>Four fee codes over two valid-from dates and two user groups, both groups on the later date, and three remark groups.</summary>
    Private Const Register As String = "
INSERT INTO [tbl_BehandlingsSerie Takstregister] (Takstkode, [Takst beskrivelse], HonorarTakst, ReffusjonsTakst, Tillegg, Minutter, FraDato, IndBehFormGruppe, Brukertype, Ugyldig, Gyldig, Merknad, Repitisjon, SerieRepitisjon, Krever, FullBeskrivelse) VALUES
 ('A2a', 'Behandling', 350.5, 200.25, 0, 30, '2024-01-01 00:00:00', 1, 1, '', '', 'M1', 0, -1, '', 'Vanlig behandling'),
 ('A2b', 'Lang behandling', 450, 300, 12.75, 45, '2024-01-01 00:00:00', 1, 1, '', '', '', 2, 0, 'A2a', ''),
 ('A2a', 'Behandling', 360, 210, 0, 30, '2024-07-01 00:00:00', 1, 2, '', '', '', 0, -1, '', ''),
 ('A3', 'Trening', 200, 100, 0, 30, '2024-07-01 00:00:00', 1, 1, '', '', '', 0, -1, '', '');
INSERT INTO tbl_BehandlingsSerie_Takstregister_M VALUES ('2024-01-01 00:00:00', 1, 'M1', 'Gjelder bare barn'), ('2024-07-01 00:00:00', 2, 'M2', 'Krever henvisning'), ('2024-07-01 00:00:00', 1, 'M3', 'Gjelder voksne');"

    Private Const Innhold As String = "SELECT Takstkode, [Takst beskrivelse], HonorarTakst, ReffusjonsTakst, Tillegg, Minutter, FraDato, IndBehFormGruppe, Brukertype, Merknad, Repitisjon, SerieRepitisjon, Krever, FullBeskrivelse FROM [tbl_BehandlingsSerie Takstregister] ORDER BY FraDato, Takstkode; SELECT * FROM tbl_BehandlingsSerie_Takstregister_M ORDER BY Datogruppe, MType;"

    Private Shared Function NyInstallasjon(ByRef data As String, ByRef tom As String) As Installasjon
        Dim inst As New Installasjon()
        data = inst.NyDatabase("Data/EldaLix_Data3.mdb", "EldaLix_Data3.sql")
        Installasjon.Sql(data, Register)
        tom = inst.NyDatabase("Data/Tom.mdb", "EldaLix_Data3.sql")
        Return inst
    End Function

    Private Shared Function Takstimport(datafil As String, ParamArray kall As String()) As String()
        Return {"Set t = CreateObject(""SolsaRel.TakstregisterImport.Takstimport"")",
                "t.SetDataFile = """ & datafil & """",
                "t.SetMotherHWND = hWndAccessApp"}.Concat(kall).ToArray()
    End Function

    <Fact>
    Public Sub TheRegisterGoesOutAsXmlAndComesBackWhole()
        Dim data = "", tom = ""
        Using inst = NyInstallasjon(data, tom)
            Dim fil = inst.Sti("takster.xml")
            Assert.Contains(vbLf & "True" & vbLf, inst.Access(Takstimport(data, "Print t.EksporterTakstregister(""" & fil & """)")))
            Dim ns As XNamespace = "Takstregister"
            Dim register = XDocument.Load(fil).Root
            ' One valid-from node for each date and user group.
            Assert.Equal({"01.01.2024 1", "01.07.2024 2", "01.07.2024 1"}, register.Elements(ns + "GyldigFraDato").Select(Function(g) g.Element(ns + "FraDato").Value & " " & g.Element(ns + "Brukertype").Value))
            Assert.Equal({"350,5", "450", "360", "200"}, register.Descendants(ns + "Honorar").Select(Function(h) h.Value))
            Assert.Equal({"M1", "M2", "M3"}, register.Descendants(ns + "MType").Select(Function(m) m.Value))

            Assert.Contains(vbLf & "True" & vbLf, inst.Access(Takstimport(tom, "Print t.ImporterTakstregister(""" & fil & """, False, False)")))
            Assert.Equal(Installasjon.Sql(data, Innhold), Installasjon.Sql(tom, Innhold))
        End Using
    End Sub

    <Fact>
    Public Sub AnImportOverwritesOrKeepsByCodeDateAndUserGroup()
        Dim data = "", tom = ""
        Using inst = NyInstallasjon(data, tom)
            Dim fil = inst.Sti("takster.xml")
            inst.Access(Takstimport(data, "t.EksporterTakstregister """ & fil & """"))
            ' A changed copy: another fee for A2a 01.01.2024 group 1, a new code A2c, another text for remark group M2.
            File.WriteAllText(inst.Sti("endret.xml"), File.ReadAllText(fil).Replace("<Honorar>350,5</Honorar>", "<Honorar>399,9</Honorar>").
              Replace("<Takstkode>A2b</Takstkode>", "<Takstkode>A2c</Takstkode>").Replace("Krever henvisning", "Krever henvisning fra lege"))
            Dim kode = "SELECT Takstkode || ' ' || HonorarTakst FROM [tbl_BehandlingsSerie Takstregister] ORDER BY FraDato, Takstkode; SELECT Beskrivelse FROM tbl_BehandlingsSerie_Takstregister_M ORDER BY Datogruppe, MType;"

            inst.Access(Takstimport(data, "t.ImporterTakstregister """ & inst.Sti("endret.xml") & """, False, False"))
            Assert.Equal("A2a 350.5" & vbLf & "A2b 450" & vbLf & "A2c 450" & vbLf & "A2a 360" & vbLf & "A3 200" & vbLf & "Gjelder bare barn" & vbLf & "Krever henvisning" & vbLf & "Gjelder voksne", Installasjon.Sql(data, kode))

            inst.Access(Takstimport(data, "t.ImporterTakstregister """ & inst.Sti("endret.xml") & """, False, True"))
            Assert.Equal("A2a 399.9" & vbLf & "A2b 450" & vbLf & "A2c 450" & vbLf & "A2a 360" & vbLf & "A3 200" & vbLf & "Gjelder bare barn" & vbLf & "Krever henvisning fra lege" & vbLf & "Gjelder voksne", Installasjon.Sql(data, kode))

            File.WriteAllLines(inst.Sti("EldaLix.mde"), Takstimport(data, "Print t.ImporterTakstregister(""" & fil & """, True, False)"))
            Using p = inst.Start("MSACCESS.exe", inst.Sti("EldaLix.mde"))
                Skjerm.FinnVindu("^Slette takstregisteret\?$")
                Skjerm.Tast("Return")
                Assert.Contains(vbLf & "True" & vbLf, p.StandardOutput.ReadToEnd())
            End Using
            Assert.Equal("A2a 350.5" & vbLf & "A2b 450" & vbLf & "A2a 360" & vbLf & "A3 200" & vbLf & "Gjelder bare barn" & vbLf & "Krever henvisning" & vbLf & "Gjelder voksne", Installasjon.Sql(data, kode))
        End Using
    End Sub

    <Fact>
    Public Sub AFileThatIsNoRegisterGivesTheCodesMessage()
        Dim data = "", tom = ""
        Using inst = NyInstallasjon(data, tom)
            File.WriteAllText(inst.Sti("ikke.xml"), "Dette er ikke et takstregister.")
            File.WriteAllLines(inst.Sti("EldaLix.mde"), Takstimport(tom, "Print t.ImporterTakstregister(""" & inst.Sti("ikke.xml") & """, False, False)"))
            Using p = inst.Start("MSACCESS.exe", inst.Sti("EldaLix.mde"))
                Skjerm.FinnVindu("^Feil under henting av Takstregister\.$")
                Skjerm.Tast("Return")
                Assert.Contains(vbLf & "False" & vbLf, p.StandardOutput.ReadToEnd())
            End Using
            Assert.Equal("", Installasjon.Sql(tom, Innhold))
        End Using
    End Sub
End Class
