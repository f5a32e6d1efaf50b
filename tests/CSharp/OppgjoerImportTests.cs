using System;
using System.IO;
using QuaneRen.Utilities.Validation;
using Xunit;

namespace AlraVio.Tests
{
    public class OppgjoerImportTests
    {
        // Kari: national ID, two treatments in one series (G, F1; F21, F22 and eleven ordinary codes, one more than the
        // columns for them), both with a free card.
        // Ola: birth date and sex only, one treatment.
        private const string Krav = @"<?xml version=""1.0"" encoding=""utf-8""?>
<MsgHead xmlns=""http://www.kith.no/xmlstds/msghead/2006-05-24"">
  <MsgInfo><Type V=""BKM"" DN=""Behandlerkrav""/></MsgInfo>
  <Document><RefDoc><MsgType V=""XML""/><Content>
  <BehandlerKrav xmlns=""http://www.kith.no/xmlstds/bkm/2006-12-20"">
    <Enkeltregning>
      <Guid>{aaaaaaaa-0000-0000-0000-000000000001}</Guid><RegningNr>101</RegningNr><DatoTid>2024-03-04T10:30:00</DatoTid>
      <Patient><FamilyName>Nordmann</FamilyName><GivenName>Kari</GivenName>
        <Ident><Id>15038012026</Id><TypeId V=""FNR"" S=""2.16.578.1.12.4.1.1.8116""/></Ident></Patient>
      <Behandling><KodeEgenandel V=""F""/><Diagnose V=""L03""/><Sykdomslistepunkt>5a</Sykdomslistepunkt>
        <HenvisningsDato>2024-02-20</HenvisningsDato><BehandlingsNr>1</BehandlingsNr>
        <Takst><Verdi V=""275""/><Kode>A2a</Kode><Antall>1</Antall></Takst>
        <Takst><Verdi V=""0""/><Kode>G</Kode><Antall>1</Antall></Takst>
        <Takst><Verdi V=""120""/><Kode>F1</Kode><Antall>1</Antall></Takst>
        <SumKrav><EgenandelHonorar V=""0""/><Refusjon V=""395""/></SumKrav></Behandling>
    </Enkeltregning>
    <Enkeltregning>
      <Guid>aaaaaaaa-0000-0000-0000-000000000002</Guid><RegningNr>102</RegningNr><DatoTid>2024-03-06T09:00:00</DatoTid>
      <Patient><FamilyName>Nordmann</FamilyName><GivenName>Kari</GivenName>
        <Ident><Id>15038012026</Id><TypeId V=""FNR""/></Ident></Patient>
      <Behandling><KodeEgenandel V=""F""/><Diagnose V=""L03""/><Sykdomslistepunkt>5a</Sykdomslistepunkt>
        <HenvisningsDato>2024-02-20</HenvisningsDato><BehandlingsNr>2</BehandlingsNr>
        <Takst><Verdi V=""275""/><Kode>A2a</Kode><Antall>1</Antall></Takst>
        <Takst><Verdi V=""60""/><Kode>F21</Kode><Antall>12</Antall></Takst>
        <Takst><Verdi V=""150""/><Kode>F22</Kode><Antall>3</Antall></Takst>
        <Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst><Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst><Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst><Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst><Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst>
        <Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst><Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst><Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst><Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst><Takst><Verdi V=""0""/><Kode>A3</Kode><Antall>1</Antall></Takst>
        <SumKrav><EgenandelHonorar V=""0""/><Refusjon V=""485""/></SumKrav></Behandling>
    </Enkeltregning>
    <Enkeltregning>
      <Guid>aaaaaaaa-0000-0000-0000-000000000003</Guid><RegningNr>103</RegningNr><DatoTid>2024-03-05T14:00:00</DatoTid>
      <Patient><FamilyName>Hansen</FamilyName><GivenName>Ola</GivenName><Sex V=""1""/><DateOfBirth>1975-06-01</DateOfBirth></Patient>
      <Behandling><Diagnose V=""L86""/><HenvisningsDato>2024-01-10</HenvisningsDato><BehandlingsNr>1</BehandlingsNr>
        <Takst><Verdi V=""275""/><Kode>A2a</Kode><Antall>1</Antall></Takst>
        <SumKrav><EgenandelHonorar V=""172""/><Refusjon V=""103""/></SumKrav></Behandling>
    </Enkeltregning>
  </BehandlerKrav>
  </Content></RefDoc></Document>
</MsgHead>";

        private static Installasjon NyInstallasjon()
        {
            var inst = new Installasjon("MSACCESS.exe", "Jet.dll", "QuaneRen.dll", "AlraVio.Oppgj.dll");
            inst.NyDatabase("Data/EldaLix_Data3.mdb", "EldaLix_Data3.sql");
            File.WriteAllText(inst.Sti("krav.xml"), Krav);
            return inst;
        }

        private static string Importer(Installasjon inst, string klasse, string dataFil)
        {
            return inst.Access(
              "Set imp = CreateObject(\"" + klasse + "\")",
              "imp.DataFile \"" + dataFil + "\"",
              "imp.SystemFile \"" + inst.Sti("grp.bak") + "\"",
              "imp.ImportBehandlerKrav 7, \"" + inst.Sti("krav.xml") + "\"",
              "Wait imp.OnFerdig 30");
        }

        [Theory]
        [InlineData("QuaneRen.OppgjoerImport")]
        [InlineData("AlraVio.Oppgj.Entry+EntryComClass")]
        public void ImportInsertsPatientsSeriesAndTreatmentsOnce(string klasse)
        {
            using (var inst = NyInstallasjon())
            {
                string data = inst.Sti("Data/EldaLix_Data3.mdb");
                string ut = Importer(inst, klasse, data);
                Assert.Contains("imp.OnPasientImportert(1, \"Nordmann, Kari\")", ut);
                Assert.Contains("imp.OnPasientImportert(2, \"Hansen, Ola\")", ut);
                Assert.Contains("imp.OnSerieImportert(1, \"20.02.2024\")", ut);
                Assert.Contains("imp.OnBehandlingImportert(2, \"06.03.2024\")", ut);
                Assert.EndsWith("imp.OnFerdig()", ut.Trim());
                Assert.DoesNotContain("OnFeil", ut);

                Assert.Equal("1|Kari|Nordmann|Nordmann, Kari|1980-03-15 00:00:00|15038012026|FNR|K|12026|NO|J\n" +
                             "2|Ola|Hansen|Hansen, Ola|1975-06-01 00:00:00|||M||NO|J",
                  Installasjon.Sql(data, "SELECT ID, PasFornavn, PasEtternavn, Navn, Fødselsdato, Identifikator, IdentifikatorType, Kjønn, Personnr, LandsKode, ArbeidsTakerINorge FROM tbl_Pasienter ORDER BY ID;"));
                Assert.Equal("1|7|2024-02-20 00:00:00|2024-02-20 00:00:00|L03|-1|-1|0|5a\n2|7|2024-01-10 00:00:00|2024-01-10 00:00:00|L86|0|0|0|",
                  Installasjon.Sql(data, "SELECT PasientRegisterID, TerapeutID, HenvisningsDato, StartDato, DiagnoseKode1, Fribehandling, frikortBoo, Yrkesskade, Sykdomspungt FROM tbl_BehandlingsSerie ORDER BY PasientRegisterID;"));
                Assert.Equal(
                  "1|1|1|aaaaaaaa-0000-0000-0000-000000000001|2024-03-04 00:00:00|10:30|-1|A2a|275|F1|120||0||0||0|75|-1|395|0\n" +
                  "1|1|2|aaaaaaaa-0000-0000-0000-000000000002|2024-03-06 00:00:00|09:00|-1|A2a|275||0|F21|60|F22a|50|F22b|100|||485|0\n" +
                  "2|2|1|aaaaaaaa-0000-0000-0000-000000000003|2024-03-05 00:00:00|14:00|0|A2a|275||0||0||0||0|||103|172",
                  Installasjon.Sql(data, "SELECT BehandlingsSerieID, PasientID, BehandlingNr, GUIDnr, BehandlingsDato, strftime('%H:%M', BehandlingsKlokke), frikortBoo, " +
                    "TakstkodeID, ReffusjonsTakst, TakstkodeID4, ReffusjonsTakst4, TakstkodeID5, ReffusjonsTakst5, TakstkodeID14, ReffusjonsTakst14, TakstkodeID15, ReffusjonsTakst15, " +
                    "TilleggForUbekvemArbTid, [BTillegg for ubekv arb tid], [Sum refusjon], PasientAndel FROM tbl_Behandling ORDER BY ID;"));

                ut = Importer(inst, klasse, data);
                Assert.DoesNotContain("Importert", ut);
                Assert.Equal("2|2|3", Installasjon.Sql(data,
                  "SELECT (SELECT COUNT(*) FROM tbl_Pasienter), (SELECT COUNT(*) FROM tbl_BehandlingsSerie), (SELECT COUNT(*) FROM tbl_Behandling);"));

                // The claim file is let go once it is read, so it can be written again at once.
                QuaneRen.Common.Convert.BehandlerKrav.GetBehandlerKravObject(inst.Sti("krav.xml"));
                File.WriteAllText(inst.Sti("krav.xml"), Krav);
            }
        }

        [Theory]
        [InlineData("QuaneRen.OppgjoerImport")]
        [InlineData("AlraVio.Oppgj.Entry+EntryComClass")]
        public void ADataFileThatDoesNotExistGivesOnFeil(string klasse)
        {
            using (var inst = NyInstallasjon())
            {
                string ut = Importer(inst, klasse, inst.Sti("Data/finnes-ikke.mdb"));
                Assert.Contains("imp.OnFeil(", ut);
                Assert.EndsWith("imp.OnFerdig()", ut.Trim());
            }
        }

        [Fact]
        public void ImportMatchesAPatientSeriesAndTreatmentAlreadyThere()
        {
            using (var inst = NyInstallasjon())
            {
                string data = inst.Sti("Data/EldaLix_Data3.mdb");
                Installasjon.Sql(data,
                  "INSERT INTO tbl_Pasienter (ID, PasFornavn, PasEtternavn, Navn, Identifikator, IdentifikatorType) VALUES (40, 'Kari', 'Nordmann', 'Nordmann, Kari', '15038012026', 'FNR');" +
                  "INSERT INTO tbl_BehandlingsSerie (ID, PasientRegisterID, HenvisningsDato) VALUES (50, 40, '2024-02-20 00:00:00');" +
                  "INSERT INTO tbl_Behandling (ID, BehandlingsSerieID, PasientID, GUIDnr) VALUES (60, 50, 40, 'aaaaaaaa-0000-0000-0000-000000000001');");
                string ut = Importer(inst, "QuaneRen.OppgjoerImport", data);
                Assert.DoesNotContain("Nordmann", ut);
                Assert.Contains("imp.OnPasientImportert(41, \"Hansen, Ola\")", ut);
                Assert.Equal("50|40|aaaaaaaa-0000-0000-0000-000000000001\n50|40|aaaaaaaa-0000-0000-0000-000000000002\n51|41|aaaaaaaa-0000-0000-0000-000000000003",
                  Installasjon.Sql(data, "SELECT BehandlingsSerieID, PasientID, GUIDnr FROM tbl_Behandling ORDER BY ID;"));
            }
        }

        [Fact]
        public void NationalIdsGiveBirthDateAndSex()
        {
            Assert.True(FNR.Validate("15038012026", "FNR"));
            Assert.Equal(new DateTime(1980, 3, 15), FNR.FDato);
            Assert.True(FNR.ErKvinne);

            // D-number: the day plus 40, the same control digits rule; the type is corrected from the digits.
            Assert.True(FNR.Validate("55038012362", "FNR"));
            Assert.Equal("DNR", FNR.IdentType);
            Assert.Equal(new DateTime(1980, 3, 15), FNR.FDato);
            Assert.True(FNR.ErMann);

            Assert.False(FNR.Validate("15038012027", "FNR"));
            Assert.False(FNR.Validate("1503801202", "FNR"));
            // Right control digits on a day that February does not have.
            Assert.False(FNR.Validate("30028012183", "FNR"));
        }
    }
}
