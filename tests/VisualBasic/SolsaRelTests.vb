Imports System.IO
Imports System.Linq
Imports System.Security.Cryptography.Xml
Imports System.Xml
Imports AlraVio.Tests
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SolsaRelTests

    ''' <summary>One therapist, Kari (national ID) with two treatments in one series, Hans (birth date, German, EEA card)
    ''' with one, the three claim rows and a credit note.</summary>
    Friend Const Data As String = "
INSERT INTO tbl_Terapeuter (ID, Navn, BankKontoNr, FirmaBankKontoNr, Oppgjørsvalg, PraksisType, PersonNummer) VALUES (1, 'Ola Terapeut', '1234.56.78901', '9999.88.77777', -1, 1, '15038012026');
INSERT INTO tbl_Pasienter (ID, PasFornavn, PasEtternavn, Fødselsdato, Kjønn, LandsKode, IdentifikatorType, Identifikator) VALUES (1, 'Kari', 'Nordmann', '1980-03-15 00:00:00', 'K', 'NO', 'FNR', '15038012026');
INSERT INTO tbl_Pasienter (ID, PasFornavn, PasEtternavn, Fødselsdato, Kjønn, LandsKode, ArbeidsTakerINorge) VALUES (2, 'Hans', 'Müller', '1970-05-01 00:00:00', 'M', 'DE', 'N');
INSERT INTO tbl_Pasienter_EOS VALUES (2, '80276001234567890', 'AOK Bayern', '108310400', 'X123', '2024-01-01 00:00:00', '2025-12-31 00:00:00', 'EHIC');
INSERT INTO tbl_BehandlingsSerie (ID, PasientRegisterID, HenvisningsDato, DiagnoseKode1, DiagnoseKode2, Sykdomspungt, SykdomsPKT) VALUES (1, 1, '2024-02-20 00:00:00', 'L03', 'L86', '5', 'a');
INSERT INTO tbl_BehandlingsSerie (ID, PasientRegisterID, HenvisningsDato, DiagnoseKode1) VALUES (2, 2, '2024-01-10 00:00:00', 'L02');
INSERT INTO tbl_Behandling (ID, BehandlingsSerieID, PasientID, TerapeutID, BehandlingsDato, BehandlingsKlokke, BehandlingNr, TakstkodeID, ReffusjonsTakst, HonTakst, TakstkodeID1, ReffusjonsTakst1, HonTakst1, [BTillegg for ubekv arb tid], GUIDnr)
  VALUES (1, 1, 1, 1, '2024-03-04 00:00:00', '1899-12-30 10:30:00', 1, 'A2a', 200, 400, 'F1', 100, 120, -1, 'aaaaaaaa-0000-0000-0000-000000000001');
INSERT INTO tbl_Behandling (ID, BehandlingsSerieID, PasientID, TerapeutID, BehandlingsDato, BehandlingsKlokke, BehandlingNr, TakstkodeID, ReffusjonsTakst, TakstkodeID1, ReffusjonsTakst1, Kilometer, TakstkodeID2, ReffusjonsTakst2, Reisetid, TakstkodeID3, TakstkodeID4, ReffusjonsTakst4, GUIDnr)
  VALUES (2, 1, 1, 1, '2024-03-06 00:00:00', '1899-12-30 09:00:00', 2, 'A2a', 200, 'F21', 120, 12, 'F22a', 50, 3, 'F22b', 'F32', 80, 'aaaaaaaa-0000-0000-0000-000000000002');
INSERT INTO tbl_Behandling (ID, BehandlingsSerieID, PasientID, TerapeutID, BehandlingsDato, BehandlingsKlokke, BehandlingNr, TakstkodeID, ReffusjonsTakst, GUIDnr)
  VALUES (3, 2, 2, 1, '2024-03-05 00:00:00', '1899-12-30 14:00:00', 1, 'A2a', 200, 'aaaaaaaa-0000-0000-0000-000000000003');"

    Private Shared Function NyInstallasjon() As Installasjon
        Dim inst As New Installasjon()
        Installasjon.Sql(inst.NyDatabase("Data/EldaLix_Data3.mdb", "EldaLix_Data3.sql"), Data)
        Installasjon.Sql(inst.NyDatabase("regning.mde", "regning.sql"),
          "INSERT INTO OXMLGD VALUES (1, 1, 1, 1, 0, NULL); INSERT INTO OXMLGD VALUES (1, 1, 1, 2, 0, NULL); INSERT INTO OXMLGD VALUES (1, 2, 2, 3, 0, NULL);" &
          "INSERT INTO OXMLGD VALUES (1, 1, 1, 1, -1, NULL);")
        Installasjon.Sql(inst.NyDatabase("Postkontor.mde", "Postkontor.sql"), "INSERT INTO tbl_Landskoder VALUES ('DE', 'Tyskland');")
        Directory.CreateDirectory(Path.Combine(inst.Rot, "home", ".config", ".mono", "certs", "My"))
        Return inst
    End Function

    Private Shared Function Krav(inst As Installasjon, kall As String) As String()
        Return {"Set x = CreateObject(""SolsaRel.BehKrav.xmlinfo"")",
                "x.SetDataFile = """ & inst.Sti("Data/EldaLix_Data3.mdb") & """",
                "x.SetSystemFile = """ & inst.Sti("grp.bak") & """",
                "x.SetRegningFile = """ & inst.Sti("regning.mde") & """",
                "x.SetPostFile = """ & inst.Sti("Postkontor.mde") & """",
                "x.SetMotherHWND = hWndAccessApp",
                "Print " & kall,
                "Print x.GetLastGUID"}
    End Function

    Friend Shared Function Melding(ut As String) As XmlDocument
        Dim doc As New XmlDocument With {.PreserveWhitespace = True}
        doc.LoadXml(ut.Substring(ut.IndexOf("<MsgHead"), ut.IndexOf("</MsgHead>") + 10 - ut.IndexOf("<MsgHead")))
        Return doc
    End Function

    Friend Shared Function Navnerom(doc As XmlDocument) As XmlNamespaceManager
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("m", "http://www.kith.no/xmlstds/msghead/2006-05-24")
        ns.AddNamespace("b", "http://www.kith.no/xmlstds/bkm/2006-12-20")
        Return ns
    End Function

    <Fact>
    Public Sub TheClaimHoldsOneBillPerRowWithPatientDiagnosesAndFees()
        Using inst = NyInstallasjon()
            Dim ut = inst.Access(Krav(inst, "x.GetMessage"))
            Dim doc = Melding(ut)
            Dim ns = Navnerom(doc)
            Assert.StartsWith("<MsgHead xmlns=""http://www.kith.no/xmlstds/msghead/2006-05-24"" xmlns:kith=""http://www.kith.no/xmlstds""", ut.Substring(ut.IndexOf("<MsgHead")))
            Assert.Equal("DFOM", doc.SelectSingleNode("//m:MsgInfo/m:Type/@V", ns).Value)
            Assert.Equal("HELFO", doc.SelectSingleNode("//m:Receiver/m:Organisation/m:OrganisationName", ns).InnerText)
            Assert.Contains("</MsgHead>" & ChrW(10) & doc.SelectSingleNode("//m:MsgId", ns).InnerText & ChrW(10), ut)
            Dim regninger = doc.SelectNodes("//b:BehandlerKrav/b:Enkeltregning", ns)
            Assert.Equal(4, regninger.Count)
            Assert.Equal("{aaaaaaaa-0000-0000-0000-000000000001}|2024-03-04T10:30:00|Nordmann|15038012026|L03,L86|A2a,F1,G",
              Regning(regninger(0), ns))
            Assert.Equal("{aaaaaaaa-0000-0000-0000-000000000003}|2024-03-05T14:00:00|Müller||L02|A2a", Regning(regninger(2), ns))
            Assert.Equal("1970-05-01", regninger(2).SelectSingleNode("b:Patient/b:DateOfBirth", ns).InnerText)
            Assert.Equal("80276001234567890", regninger(2).SelectSingleNode("b:Patient/b:EEA/b:EEACardId", ns).InnerText)
            Assert.Equal("{aaaaaaaa-0000-0000-0000-000000000001}|true", regninger(3).SelectSingleNode("b:Guid", ns).InnerText & "|" & regninger(3).SelectSingleNode("b:Kreditering", ns).InnerText)
            Assert.Equal("3", doc.SelectSingleNode("//b:Krav/b:AntallRegninger", ns).InnerText)
            Assert.Equal("12345678901", doc.SelectSingleNode("//b:Konto", ns).InnerText)
        End Using
    End Sub

    Private Shared Function Regning(node As XmlNode, ns As XmlNamespaceManager) As String
        Return String.Join("|", {node.SelectSingleNode("b:Guid", ns).InnerText, node.SelectSingleNode("b:DatoTid", ns).InnerText,
          node.SelectSingleNode("b:Patient/b:FamilyName", ns).InnerText, If(node.SelectSingleNode("b:Patient/b:Ident/b:Id", ns)?.InnerText, ""),
          String.Join(",", node.SelectNodes("b:Behandling/b:Diagnose/@V", ns).Cast(Of XmlNode).Select(Function(n) n.Value)),
          String.Join(",", node.SelectNodes("b:Behandling/b:Takst/b:Kode", ns).Cast(Of XmlNode).Select(Function(n) n.InnerText))})
    End Function

    <Fact>
    Public Sub FeeLinesFollowTheFeeCodeRules()
        Using inst = NyInstallasjon()
            Dim doc = Melding(inst.Access(Krav(inst, "x.GetMessage")))
            Dim ns = Navnerom(doc)
            Dim takster = Function(i As Integer) String.Join(" ", doc.SelectNodes("//b:Enkeltregning", ns)(i).SelectNodes("b:Behandling/b:Takst", ns).Cast(Of XmlNode).
              Select(Function(t) t.SelectSingleNode("b:Kode", ns).InnerText & "x" & t.SelectSingleNode("b:Antall", ns).InnerText & "=" & t.SelectSingleNode("b:Verdi/@V", ns).Value))
            Dim sum = Function(i As Integer) doc.SelectNodes("//b:Enkeltregning/b:Behandling/b:SumKrav/b:Refusjon/@V", ns)(i).Value
            ' G (odd hours) adds three quarters of each fee's full price; F22a goes as F22 times the travel time, F22b and
            ' F32 are left out; F21 goes per kilometre.
            Assert.Equal("A2ax1=200 F1x1=100 Gx1=0", takster(0))
            Assert.Equal("690", sum(0))
            Assert.Equal("A2ax1=200 F21x12=10 F22x3=50", takster(1))
            Assert.Equal("470", sum(1))
            ' With no free-card amount, travel time or kilometres each line goes once, and the claim keeps all its bills.
            Installasjon.Sql(inst.Sti("Data/EldaLix_Data3.mdb"), "UPDATE tbl_Behandling SET FriKort = NULL, Kilometer = 0, Reisetid = NULL WHERE ID = 2;")
            doc = Melding(inst.Access(Krav(inst, "x.GetMessage")))
            ns = Navnerom(doc)
            Assert.Equal("A2ax1=200 F21x1=120 F22x1=50", takster(1))
            Assert.Equal("370|4", sum(1) & "|" & doc.SelectNodes("//b:Enkeltregning", ns).Count)
            ' Nationality other than Norway goes with its name from the country codes.
            Assert.Equal("Tyskland", doc.SelectSingleNode("//b:Patient/b:Nationality/@DN", ns).Value)
            Assert.Equal("N", doc.SelectSingleNode("//b:Patient/b:ArbeidstagerNorge/@V", ns).Value)
        End Using
    End Sub

    <Fact>
    Public Sub TheSignedClaimVerifiesWithTheCertificate()
        Using inst = NyInstallasjon()
            Dim sertifikat = inst.LagSertifikat()

            Dim doc = Melding(inst.Access(Krav(inst, "x.GetSignedMessage("""", False, False, False)")))
            Dim ns = Navnerom(doc)
            Assert.Equal("FOM", doc.SelectSingleNode("//m:MsgInfo/m:Type/@V", ns).Value)
            Assert.True(Signert(doc, sertifikat))
        End Using
    End Sub

    Friend Shared Function Signert(doc As XmlDocument, sertifikat As String) As Boolean
        Dim signatur As New SignedXml(doc)
        signatur.LoadXml(CType(doc.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl)(0), XmlElement))
        Return signatur.CheckSignature(New System.Security.Cryptography.X509Certificates.X509Certificate2(sertifikat), True)
    End Function

    <Fact>
    Public Sub WithoutACertificateTheCodeSaysSoAndGivesNothing()
        Using inst = NyInstallasjon()
            File.WriteAllLines(inst.Sti("EldaLix.mde"), Krav(inst, "x.GetSignedMessage("""", False, False, False)"))
            Using p = inst.Start("MSACCESS.exe", inst.Sti("EldaLix.mde"))
                Skjerm.FinnVindu("Signering avbrutt")
                Skjerm.Tast("Return")
                Dim ut = p.StandardOutput.ReadToEnd()
                Assert.True(p.WaitForExit(20000))
                Assert.DoesNotContain("<MsgHead", ut)
                Assert.Contains("mde" & ChrW(10) & ChrW(10), ut)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TheDefaultPrinterVersionAndFoldersAnswer()
        Using inst As New Installasjon("MSACCESS.exe", "SolsaRel.dll", "EpikriseDataSet.dll")
            Dim ut = inst.Access("Set p = CreateObject(""SolsaRel.Printers.Printers"")",
                                 "p.ChangeWindowsDefaultPrinter ""Kontor""",
                                 "Set v = CreateObject(""SolsaRel.KomponentVersjon"")",
                                 "Print v.ATNVersjon",
                                 "Set f = CreateObject(""SolsaRel.Filbehandling"")",
                                 "Print f.DirectoryMyDocuments",
                                 "Print f.DirectoryTemp")
            Dim lpoptions = Path.Combine(inst.Rot, "home", ".cups", "lpoptions")
            For i = 1 To 100
                If File.Exists(lpoptions) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal("Default Kontor", File.ReadAllText(lpoptions).Trim())
            Assert.Contains("Standardskriver: Kontor" & ChrW(10), ut)
            Assert.Contains(ChrW(10) & "1.0.0.0" & ChrW(10), ut)
            Assert.Contains(ChrW(10) & Path.Combine(inst.Rot, "home") & ChrW(10) & Path.GetTempPath().TrimEnd("/"c) & ChrW(10), ut)
        End Using
    End Sub
End Class
