Imports System.Linq
Imports System.Xml
Imports AlraVio.Tests
Imports Xunit

Public Class EpikriseTests

    ''' <summary>Kari's series with a referring doctor, anamnesis and history notes, two planned measures, an epikrise and a
    ''' final report.</summary>
    Private Const Epikrise As String = "
INSERT INTO tbl_Leger (ID, Navn, her, Hnr) VALUES (1, 'Dr. Eva Lege', '12345', '7654321');
UPDATE tbl_BehandlingsSerie SET HenvistFraID1 = 1, RelatertBehandler = '7654321', HDiagnoseKode1 = 'L86', HDiagnoseBeskrivelse1 = 'Ryggsyndrom', SisteEpikriseDato = '2024-03-20 00:00:00' WHERE ID = 1;
INSERT INTO tbl_Pasienter_AnamneseJournal (ID, Dato, Notater) VALUES (5, '2024-02-21 00:00:00', 'Vondt i korsryggen i tre uker.');
INSERT INTO tbl_Pasienter_SykehistorieJournal (ID, Dato, Notater) VALUES (6, '2024-02-21 00:00:00', 'Tidligere prolaps.');
INSERT INTO tbl_Tiltak VALUES ('T1', 'Styrketrening'), ('T2', 'Hjemmeøvelser'), ('T3', 'Massasje');
INSERT INTO [tbl_Epikrise Tiltaksplan] VALUES (1, 'T1'), (1, 'T2');
INSERT INTO tbl_Epikrise (SerieID, AnamneseID, SykehistorieID, TerapeutID, Målsetting, Behandlingsrapport) VALUES (1, 5, 6, 1, 'Smertefri gange', 'Ti behandlinger');
INSERT INTO tbl_Hurtigrapport (SerieID, PasientID, TerapeutID, Fritekst, Måloppfylling, MsgDescr) VALUES (1, 1, 1, 'I bedring.', 'Delvis', 'Sluttrapport');"

    Private Shared Function NyInstallasjon() As Installasjon
        Dim inst As New Installasjon()
        Dim data = inst.NyDatabase("Data/EldaLix_Data3.mdb", "EldaLix_Data3.sql")
        Installasjon.Sql(data, SolsaRelTests.Data & Epikrise)
        Return inst
    End Function

    Private Shared Function Kjor(inst As Installasjon, klasse As String, ParamArray kall As String()) As String
        Return inst.Access({"Set e = CreateObject(""SolsaRel.Epikrise." & klasse & """)",
                            "e.SetDataFile = """ & inst.Sti("Data/EldaLix_Data3.mdb") & """",
                            "e.SetMotherHWND = hWndAccessApp"}.Concat(kall).ToArray())
    End Function

    Private Shared Function Epikrisen(ut As String) As XmlDocument
        Dim doc As New XmlDocument()
        doc.LoadXml(ut.Substring(ut.IndexOf("<Message"), ut.IndexOf("</Message>") + 10 - ut.IndexOf("<Message")))
        Return doc
    End Function

    Private Shared Function Ns(doc As XmlDocument) As XmlNamespaceManager
        Dim m = SolsaRelTests.Navnerom(doc)
        m.AddNamespace("e", "http://www.kith.no/xmlstds/epikrise/2006-09-23")
        Return m
    End Function

    <Fact>
    Public Sub AnEpikriseGoesToTheReferringDoctorSignedAndKeepsItsMsgId()
        Using inst = NyInstallasjon()
            Dim doc = Epikrisen(Kjor(inst, "Epikrise", "Print e.HentEpikriseXML(1)"))
            Dim n = Ns(doc)
            Dim msgId = Installasjon.Sql(inst.Sti("Data/EldaLix_Data3.mdb"), "SELECT MsgId FROM tbl_Epikrise;")
            Assert.Equal(msgId, doc.SelectSingleNode("/e:Message/e:MsgId", n).InnerText)
            Assert.Matches("^\d{4}-\d\d-\d\dT\d\d:\d\d:\d\d$", doc.SelectSingleNode("/e:Message/e:GenDate/@V", n).Value)
            Assert.Equal("2024-03-20T00:00:00", doc.SelectSingleNode("//e:ServRprt/e:IssueDate/@V", n).Value)
            Assert.Equal("Dr. Eva Lege", doc.SelectSingleNode("//e:Requester/e:HCP/e:HCProf/e:Name", n).InnerText)
            Assert.Equal("15038012026", doc.SelectSingleNode("//e:Patient/e:OffId", n).InnerText)
            Assert.Equal("Vondt i korsryggen i tre uker.|Tidligere prolaps.", String.Join("|",
              doc.SelectNodes("//e:InfItem/e:Observation/e:Description", n).Cast(Of XmlNode).Select(Function(d) d.InnerText)))

            Dim sertifikat = inst.LagSertifikat()
            Dim ut = Kjor(inst, "Epikrise", "Print e.GetSignedMessage(1, """", False, False, False)")
            Dim hode = SolsaRelTests.Melding(ut)
            Dim m = Ns(hode)
            Assert.Equal("EPIKRISE", hode.SelectSingleNode("//m:MsgInfo/m:Type/@V", m).Value)
            Assert.Equal("Dr. Eva Lege|12345", hode.SelectSingleNode("//m:Receiver/m:Organisation/m:OrganisationName", m).InnerText & "|" &
              hode.SelectSingleNode("//m:Receiver/m:Organisation/m:Ident/m:Id", m).InnerText)
            Assert.Equal(msgId, hode.SelectSingleNode("//m:Content/e:Message/e:MsgId", m).InnerText)
            Assert.True(SolsaRelTests.Signert(hode, sertifikat))
        End Using
    End Sub

    <Fact>
    Public Sub DiagnosisAndMeasuresFollowTheCodes()
        Using inst = NyInstallasjon()
            Dim doc = Epikrisen(Kjor(inst, "Epikrise", "Print e.HentEpikriseXML(1)"))
            Dim n = Ns(doc)
            Dim begrep = doc.SelectSingleNode("//e:CodedDescr/e:Concept", n)
            Assert.Equal("L86|2.16.578.1.12.4.1.1.7160|Ryggsyndrom", begrep.Attributes("V").Value & "|" & begrep.Attributes("S").Value & "|" & begrep.Attributes("DN").Value)
            Dim tiltak = doc.SelectSingleNode("//e:Comment[e:Heading/@DN='Tiltak']/e:TextResultValue", n)
            Assert.Equal({"Styrketrening", "Hjemmeøvelser"}, tiltak.InnerText.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries))
        End Using
    End Sub

    <Fact>
    Public Sub AFinalReportHasTheEpikriseHeaderAndAQuickReportTheFeedbackOne()
        Using inst = NyInstallasjon()
            Dim ut = Kjor(inst, "Hurtigrapport", "Print e.HentHurtigrapportXML(1)", "Print e.HentHodeMelding(""<Rapport/>"")")
            Dim rapport = Epikrisen(ut)
            Dim hode = SolsaRelTests.Melding(ut)
            Assert.Equal("EPIKRISE", hode.SelectSingleNode("//m:MsgInfo/m:Type/@V", Ns(hode)).Value)
            Assert.Equal("Sluttrapport|F", rapport.SelectSingleNode("//e:ServRprt/e:MsgDescr", Ns(rapport)).InnerText & "|" &
              rapport.SelectSingleNode("//e:ServRprt/e:Status/@V", Ns(rapport)).Value)
            Assert.Equal(Installasjon.Sql(inst.Sti("Data/EldaLix_Data3.mdb"), "SELECT MsgId FROM tbl_Hurtigrapport;"),
              rapport.SelectSingleNode("/e:Message/e:MsgId", Ns(rapport)).InnerText)

            Installasjon.Sql(inst.Sti("Data/EldaLix_Data3.mdb"), "UPDATE tbl_Hurtigrapport SET MsgDescr = 'Hurtigrapport';")
            hode = SolsaRelTests.Melding(Kjor(inst, "Hurtigrapport", "Print e.HentHurtigrapportXML(1)", "Print e.HentHodeMelding(""<Rapport/>"")"))
            Assert.Equal("TILBAKEMELD", hode.SelectSingleNode("//m:MsgInfo/m:Type/@V", Ns(hode)).Value)
        End Using
    End Sub

    <Fact>
    Public Sub AnIdWithNoPatientGivesNothing()
        Using inst = NyInstallasjon()
            inst.LagSertifikat()
            Dim ut = Kjor(inst, "Epikrise", "Print e.HentEpikriseXML(99)", "Print e.GetSignedMessage(99, """", False, False, False)")
            ' The printed value is an empty line right after the file line; Mono may add its own X warning after it.
            Assert.Contains(".mde" & vbLf & vbLf, ut)
            ' With a certificate at hand, no header with empty content is signed either.
            Assert.DoesNotContain("<MsgHead", ut)
            Assert.DoesNotContain("<MsgHead", Kjor(inst, "Hurtigrapport", "Print e.GetSignedMessage(99, """", False, False, False)"))
        End Using
    End Sub
End Class
