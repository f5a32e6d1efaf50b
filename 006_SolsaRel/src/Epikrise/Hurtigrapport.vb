' Builds a quick-report message as XML and signs it, for callers that reach this class through
' COM. HentHurtigrapportXML has Felles load the report data, maps the report, patient, requester,
' provider, diagnoses and free texts into an EpikriseDataSet.Message, and serializes it.
' HentHodeMelding wraps that body in a serialized MsgHead by filling its empty Content element.
' GetSignedMessage chains the two and hands the result to a certificate signer. Building the body
' also sets the message function fields that the head reads, so for the two to match, the body
' must be built before the head.
Imports System.IO
Imports System.Text
Imports System.Globalization
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography
Imports System.Windows.Forms
Namespace Epikrise
''' <summary>
''' COM clients bind to the three GUIDs below, so changing them breaks existing registrations.
''' </summary>
<ComClass(Hurtigrapport.ClassId, Hurtigrapport.InterfaceId, Hurtigrapport.EventsId)> _
Public Class Hurtigrapport

#Region "COM GUIDs"
    Public Const ClassId As String = "D719EE83-743F-45CD-934E-E28972AC2F70"
    Public Const InterfaceId As String = "E88C1358-0A9A-4E92-8830-D2419CF711FA"
    Public Const EventsId As String = "F972D257-B2AE-42B0-A060-C878DC0F4079"
#End Region

    ''' <summary>
    ''' Window handle of the hosting application, used only as the owner of the message box shown
    ''' when signing is cancelled; it is 0 until SetMotherHWND is called.
    ''' </summary>
    Private _motherHWND As Integer = 0
    ''' <summary>
    ''' Written into the Type code of the message body.
    ''' </summary>
    Private _tilbakemeldingsmelding_type As String = "T"
    ''' <summary>
    ''' Used for both MsgVersion and MIGversion in the message body.
    ''' </summary>
    Private _tilbakemeldingsmelding_msgVersion As String = "v1.1 2006-09-23"
    ''' <summary>
    ''' Service type code written into ServRprt.ServType.
    ''' </summary>
    Private _tilbakemelding_tjenestetype As String = "N"
    Private _tilbakemelding_utstedelseTidspunkt As String = DateTime.Now.ToString
    Private _tilbakemelding_godkjenningsTidspunkt As String = DateTime.Now.ToString
    Private _tilbakemelding_meldingsBekreftelse As String = "N"
    ''' <summary>
    ''' Code system identifier stamped into the S attribute of every diagnosis concept.
    ''' </summary>
    Private _S_DHCP2_type As String = "2.16.578.1.12.4.1.1.7160"
    ''' <summary>
    ''' Written to ServRprt.Status first; HentHurtigrapportXML then overwrites it with the status it
    ''' works out from the report.
    ''' </summary>
    Private _TilbakemeldingsStatus As String = "P"
    ''' <summary>
    ''' Message function code and description for the head. HentHurtigrapportXML rewrites both on
    ''' every build and HentHodeMelding reads them, so the pair reflects the last report built.
    ''' </summary>
    Private MeldingsFunksjon As String = "TILBAKEMELDING"
    Private MeldingsFunksjonsBeskr As String = "Tilbakemelding på henvisning"
    Private _HodeMeldingsType As String = "DFOM"

    ''' <summary>
    ''' Stored as an Integer and turned into an IntPtr only when the cancel dialog is shown.
    ''' </summary>
    WriteOnly Property SetMotherHWND() As Integer
        Set(ByVal value As Integer)
            _motherHWND = value
        End Set
    End Property

    Property TilbakemeldingsStatus() As String
        Get
            Return _TilbakemeldingsStatus
        End Get
        Set(ByVal Value As String)
            _TilbakemeldingsStatus = Value
        End Set
    End Property

    Property TilbakemeldingsType() As String
        Get
            Return _tilbakemeldingsmelding_type
        End Get
        Set(ByVal Value As String)
            _tilbakemeldingsmelding_type = Value
        End Set
    End Property

    Property HodeMeldingsType() As String
        Get
            Return _HodeMeldingsType
        End Get
        Set(ByVal Value As String)
            _HodeMeldingsType = Value
        End Set
    End Property

    ''' <summary>
    ''' Felles.KlargjorHode prepares the shared MsgHead, and the type is set from the fields chosen
    ''' by the last body build. After serialization, the empty Content element is replaced by the
    ''' given body framed by CRLFs. The body must not carry its own XML declaration, which is why
    ''' GetSignedMessage strips it first. If the serialized head has no element written exactly as
    ''' &lt;Content /&gt;, the body is not inserted and no error is raised.
    ''' </summary>
    Public Function HentHodeMelding(ByVal _dokument As String) As String
        Felles.KlargjorHode()
        Felles.MsgHead.MsgInfo.Type.V = MeldingsFunksjon
        Felles.MsgHead.MsgInfo.Type.DN = MeldingsFunksjonsBeskr

        HentHodeMelding = SerializeHodeMelding(Felles.MsgHead).Replace("<Content />", "<Content>" & vbCrLf & _dokument & vbCrLf & "</Content>")


    End Function

    ''' <summary>
    ''' A StringWriter makes the serializer declare utf-16, and only that declaration text is
    ''' rewritten to iso-8859-1; the returned value is still an ordinary .NET string.
    ''' GetSignedMessage relies on the exact declaration produced here in order to strip it.
    ''' </summary>
    Private Function SerializeHurtigrapportMelding(ByRef _message As EpikriseDataSet.Message) As String

        Dim s As New XmlSerializer(_message.GetType())


        Dim writer As New StringWriter()
        s.Serialize(writer, _message)
        SerializeHurtigrapportMelding = writer.ToString.Replace("UTF-16", "iso-8859-1").Replace("utf-16", "iso-8859-1")
    End Function

    ''' <summary>
    ''' Serializes the head the same way, then rewrites the root start tag. Once the attribute order
    ''' has been fixed, the whole MsgHead start tag is replaced by one that adds another namespace
    ''' prefix and a schemaLocation naming the head schema file. If the tag comes out in any other
    ''' form, that Replace does nothing and the default namespace declarations stay.
    ''' </summary>
    Private Function SerializeHodeMelding(ByRef _message As SolsaRel.MsgHead.MsgHead) As String
        Dim s As New XmlSerializer(_message.GetType())
        Dim writer As New StringWriter()
        s.Serialize(writer, _message)
        ' The replacement matches only if the root attributes come in exactly this order and
        ' spelling; Mono writes xmlns:xsd before xmlns:xsi, so the first Replace swaps them.
        SerializeHodeMelding = writer.ToString.Replace("xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance""", "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""").Replace("<MsgHead xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns=""http://www.kith.no/xmlstds/msghead/2006-05-24"">", "<MsgHead xmlns=""http://www.kith.no/xmlstds/msghead/2006-05-24"" xmlns:kith=""http://www.kith.no/xmlstds"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema.xsd"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""http://www.kith.no/xmlstds/msghead/2006-05-24 MsgHead-v1_2.xsd"">").Replace("UTF-16", "iso-8859-1").Replace("utf-16", "iso-8859-1")
    End Function

    ''' <summary>
    ''' Runs the full chain for one report id: build the body, drop its declaration, wrap it in the
    ''' head, then sign. The four filter arguments are copied onto the signer to control which
    ''' certificates it offers. Returns an empty string when no body could be built or no
    ''' certificate was picked; otherwise it returns whatever the signer returns.
    ''' </summary>
    ReadOnly Property GetSignedMessage(ByVal epikriseIdnr As Integer, ByVal FindByIssuerName As String, ByVal KeyUsageNonRepudiation As Boolean, ByVal FilterOutExpiredCertificates As Boolean, ByVal FilterOnlyValidAndNotExpiredCertificates As Boolean) As String
        Get
            Dim XmlInnhold As String

            XmlInnhold = HentHurtigrapportXML(epikriseIdnr)
            ' The declaration has to go so the body can sit inside the head's Content element;
            ' TrimStart then drops the line break that followed it.
            XmlInnhold = XmlInnhold.Replace("<?xml version=""1.0"" encoding=""iso-8859-1""?>", "")
            XmlInnhold = XmlInnhold.TrimStart
            Dim SignertMelding As String
            ' An empty body (report not loaded or no patient row) returns an empty result at once,
            ' without opening the signer.
            If XmlInnhold.Length > 0 Then SignertMelding = HentHodeMelding(XmlInnhold) Else SignertMelding = ""
            If SignertMelding.Length = 0 Then
                GetSignedMessage = SignertMelding
            Else
                Dim c As New BehKrav.Signatur.Sertifikat
                c.FindByIssuerName = FindByIssuerName
                c.KeyUsageNonRepudiation = KeyUsageNonRepudiation
                c.FilterOutExpiredCertificates = FilterOutExpiredCertificates
                c.FilterOnlyValidAndNotExpiredCertificates = FilterOnlyValidAndNotExpiredCertificates
                SignertMelding = c.SignerXMLinnhold(SignertMelding)
                ' The signer returns "I" when no certificate was chosen; this becomes an empty
                ' result plus an information box owned by the host window.
                If SignertMelding = "I" Then
                    SignertMelding = ""
                    MessageBox.Show(New windowHandle(New IntPtr(_motherHWND)), "Ingen sertifikat valgt.", "Signering avbrutt", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                GetSignedMessage = SignertMelding
            End If
        End Get
    End Property


    ''' <summary>
    ''' Returns "" when Felles.FillHurtigrapportData reports failure or no patient row is loaded.
    ''' Each message section is filled only when its source columns are non-null, so missing data
    ''' leaves those elements unset rather than empty. As a side effect it sets MeldingsFunksjon and
    ''' MeldingsFunksjonsBeskr, which HentHodeMelding reads later.
    ''' </summary>
    Public Function HentHurtigrapportXML(ByVal _hurtigrapportID As Integer) As String

        If Felles.FillHurtigrapportData(_hurtigrapportID) = False Then
            HentHurtigrapportXML = ""
            Exit Function
        End If

        If Felles.EpikriseDSet.tbl_Pasienter.Count <= 0 Then
            HentHurtigrapportXML = ""
            Exit Function
        End If

        ' Both the report and the patient are taken from row 0 of their tables as loaded for this
        ' id.
        Dim rpt As EpikriseDS.tbl_HurtigrapportRow = CType(Felles.EpikriseDSet.tbl_Hurtigrapport.Rows(0), EpikriseDS.tbl_HurtigrapportRow)

        Dim pasient As EpikriseDS.tbl_PasienterRow = CType(Felles.EpikriseDSet.tbl_Pasienter.Rows(0), EpikriseDS.tbl_PasienterRow)

        Dim xmlMelding As New EpikriseDataSet.Message
        xmlMelding.Type = New EpikriseDataSet.CS
        xmlMelding.Type.V = _tilbakemeldingsmelding_type
        xmlMelding.MsgVersion = _tilbakemeldingsmelding_msgVersion
        xmlMelding.MIGversion = _tilbakemeldingsmelding_msgVersion
        xmlMelding.GenDate = New EpikriseDataSet.TS
        ' The invariant culture keeps timestamps in the same format whatever the machine's
        ' regional settings.
        xmlMelding.GenDate.V = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)

        xmlMelding.MsgId = rpt.MsgId
        xmlMelding.ServRprt = New EpikriseDataSet.ServRprt
        xmlMelding.ServRprt.ServType = New EpikriseDataSet.CS
        xmlMelding.ServRprt.ServType.V = _tilbakemelding_tjenestetype

        xmlMelding.ServRprt.IssueDate = New EpikriseDataSet.TS
        ' The issue date defaults to now and is replaced by the series' last epicrisis date when a
        ' series is linked and that date is set.
        xmlMelding.ServRprt.IssueDate.V = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)

        If rpt.tbl_BehandlingsSerieRow IsNot Nothing Then
            If rpt.tbl_BehandlingsSerieRow.IsSisteEpikriseDatoNull = False Then
                xmlMelding.ServRprt.IssueDate.V = rpt.tbl_BehandlingsSerieRow.SisteEpikriseDato.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
            End If
        End If

        ' Defaults to Hurtigrapport. A non-empty MsgDescr overrides it, while a null or empty
        ' column keeps the default.
        Dim xmlSvarPå As String = "Hurtigrapport"

        If rpt.IsMsgDescrNull = False Then
            If rpt.MsgDescr.Length > 0 Then
                xmlSvarPå = rpt.MsgDescr
            End If
        End If
        xmlMelding.ServRprt.MsgDescr = xmlSvarPå

        ' Status starts at P, takes the row's Status when it is not null, and is forced to F for a
        ' Sluttrapport. For example, a null Status with MsgDescr Sluttrapport gives F, and a null
        ' Status with an empty MsgDescr gives P.
        Dim Godkjent As String = "P"
        xmlMelding.ServRprt.Status = New EpikriseDataSet.CS
        xmlMelding.ServRprt.Status.V = _TilbakemeldingsStatus
        If rpt.IsStatusNull = False Then
            Godkjent = rpt.Status
        End If

        ' Reset on every call so that an earlier Sluttrapport build does not carry EPIKRISE into
        ' the next head.
        MeldingsFunksjon = "TILBAKEMELD"
        MeldingsFunksjonsBeskr = "Tilbakemelding på henvisning"

        ' The comparison is exact and case-sensitive: only a MsgDescr equal to Sluttrapport
        ' switches the head to EPIKRISE.
        If xmlSvarPå = "Sluttrapport" Then
            MeldingsFunksjon = "EPIKRISE"
            MeldingsFunksjonsBeskr = "Epikrise"
            Godkjent = "F"
        End If
        xmlMelding.ServRprt.Status.V = Godkjent

        ' A requester is written only when the series has a related practitioner. The doctor
        ' linked through the first relation wins over the second, and with neither linked no
        ' Requester element is created.
        If rpt.tbl_BehandlingsSerieRow IsNot Nothing Then
            If rpt.tbl_BehandlingsSerieRow.IsRelatertBehandlerNull = False Then

                Dim EpikriseLege As EpikriseDS.tbl_LegerRow = Nothing

                If rpt.tbl_BehandlingsSerieRow.tbl_LegerRowBySerieLege1Rel IsNot Nothing Then
                    EpikriseLege = rpt.tbl_BehandlingsSerieRow.tbl_LegerRowBySerieLege1Rel
                ElseIf rpt.tbl_BehandlingsSerieRow.tbl_LegerRowBySerieLege2Rel IsNot Nothing Then
                    EpikriseLege = rpt.tbl_BehandlingsSerieRow.tbl_LegerRowBySerieLege2Rel
                End If

                If EpikriseLege IsNot Nothing Then
                    xmlMelding.ServRprt.Requester = New EpikriseDataSet.Requester
                    xmlMelding.ServRprt.Requester.Role = New EpikriseDataSet.CS
                    xmlMelding.ServRprt.Requester.Role.V = "REQ"
                    xmlMelding.ServRprt.Requester.HCP = New EpikriseDataSet.HCP
                    Dim HCProfil As New EpikriseDataSet.HCProf
                    HCProfil.Name = EpikriseLege.Navn
                    If rpt.tbl_BehandlingsSerieRow.IsRelatertBehandlerNull = False Then
                        ' The id comes from the series' RelatertBehandler column, not from the
                        ' doctor row.
                        HCProfil.Id = rpt.tbl_BehandlingsSerieRow.RelatertBehandler
                    End If
                    HCProfil.TypeId = New EpikriseDataSet.CS
                    HCProfil.TypeId.V = "HPR"
                    xmlMelding.ServRprt.Requester.HCP.Item = HCProfil
                End If

            End If
        End If

        ' A service provider is written only when the report names a therapist and the therapist
        ' table has rows. The first row is used, and its hnr becomes the id when present.
        If rpt.IsTerapeutIDNull = False Then
            If Felles.EpikriseDSet.tbl_Terapeuter.Count > 0 Then
                Dim Terapeut As EpikriseDS.tbl_TerapeuterRow
                Terapeut = CType(Felles.EpikriseDSet.tbl_Terapeuter.Rows(0), EpikriseDS.tbl_TerapeuterRow)
                xmlMelding.ServRprt.ServProvider = New EpikriseDataSet.ServProvider
                xmlMelding.ServRprt.ServProvider.Role = New EpikriseDataSet.CS
                xmlMelding.ServRprt.ServProvider.Role.V = "SPR"
                xmlMelding.ServRprt.ServProvider.HCP = New EpikriseDataSet.HCP
                Dim HCProfil As New EpikriseDataSet.HCProf
                HCProfil.Name = Terapeut.Navn
                If Terapeut.IshnrNull = False Then
                    HCProfil.Id = Terapeut.hnr
                End If
                HCProfil.TypeId = New EpikriseDataSet.CS
                HCProfil.TypeId.V = "HPR"
                xmlMelding.ServRprt.ServProvider.HCP.Item = HCProfil
            End If
        End If

        'Pasient info
        xmlMelding.ServRprt.Patient = New EpikriseDataSet.Patient   'Teknisk step

        ' The name is built as surname, comma, given name. Both set gives "Surname, Given", only
        ' the surname gives "Surname, " with the separator left in, only the given name gives
        ' "Given", and neither gives an empty Name.
        Dim patientNavn As String = ""
        If pasient.IsPasEtternavnNull = False Then
            patientNavn = pasient.PasEtternavn & ", "
        End If
        If pasient.IsPasFornavnNull = False Then
            patientNavn &= pasient.PasFornavn
        End If

        xmlMelding.ServRprt.Patient.Name = patientNavn

        ' M maps to 1 and K to 2, and any other non-null value becomes 9; a null column leaves Sex
        ' unset.
        If pasient.IsKjønnNull = False Then
            xmlMelding.ServRprt.Patient.Sex = New EpikriseDataSet.CS
            Select Case pasient.Kjønn
                Case "M"
                    xmlMelding.ServRprt.Patient.Sex.V = "1"
                    xmlMelding.ServRprt.Patient.Sex.DN = "Mann"
                Case "K"
                    xmlMelding.ServRprt.Patient.Sex.V = "2"
                    xmlMelding.ServRprt.Patient.Sex.DN = "Kvinne"
                Case Else
                    xmlMelding.ServRprt.Patient.Sex.V = "9"
                    xmlMelding.ServRprt.Patient.Sex.DN = "Ikke spesifisert"
            End Select
        End If

        Dim idFnr As String
        ' Written only when both the id type and the id value are present. The type code is copied
        ' as it is and gets a display name only for the five codes below; any other code keeps DN
        ' unset.
        If pasient.IsIdentifikatorTypeNull = False AndAlso pasient.IsIdentifikatorNull = False Then
            xmlMelding.ServRprt.Patient.OffId = pasient.Identifikator
            xmlMelding.ServRprt.Patient.TypeOffId = New EpikriseDataSet.CS
            idFnr = pasient.IdentifikatorType
            xmlMelding.ServRprt.Patient.TypeOffId.V = idFnr
            Select Case idFnr
                Case "FNR"
                    xmlMelding.ServRprt.Patient.TypeOffId.DN = "Fødselsnummer"
                Case "DNR"
                    xmlMelding.ServRprt.Patient.TypeOffId.DN = "D-nunmmer"
                Case "HNR"
                    xmlMelding.ServRprt.Patient.TypeOffId.DN = "H-nummer (nødnummer)"
                Case "PNR"
                    xmlMelding.ServRprt.Patient.TypeOffId.DN = "Passnummer"
                Case "UID"
                    xmlMelding.ServRprt.Patient.TypeOffId.DN = "Utenlandsk personID"
            End Select
        End If

        If pasient.IsFødselsdatoNull = False Then
            xmlMelding.ServRprt.Patient.DateOfBirth = New EpikriseDataSet.TS
            ' Written as a date without a time part.
            xmlMelding.ServRprt.Patient.DateOfBirth.V = pasient.Fødselsdato.ToString("yyyy-MM-dd")
        End If

        ' Exactly one Event is created. Diagnoses and comments are appended to its arrays with
        ' ReDim Preserve, and each counter holds the index of the last filled slot, starting at -1
        ' for empty.
        xmlMelding.ServRprt.Event = New EpikriseDataSet.Event() {New EpikriseDataSet.Event}

        With xmlMelding.ServRprt.Event(0)
            .ServType = New EpikriseDataSet.CS
            .ServType.V = "N"
            .Id = "1"   'Id sier noe om hvilken ServRprt Event setnigen tilhører (1 = Hurtigrapport)
            'Diagnoser
            Dim DiagnoseNr As Integer = -1
            Dim KommentarNr As Integer = -1
            ' Diagnoses come from the first row of the series table, and up to three codes are
            ' taken; null or empty codes are skipped without leaving gaps.
            If Felles.EpikriseDSet.tbl_BehandlingsSerie.Rows.Count > 0 Then

                Dim SerieDiagnoser As EpikriseDS.tbl_BehandlingsSerieRow

                SerieDiagnoser = CType(Felles.EpikriseDSet.tbl_BehandlingsSerie.Rows(0), EpikriseDS.tbl_BehandlingsSerieRow)

                ' When present, the first code always lands at index 0 and is marked H.
                If SerieDiagnoser.IsHDiagnoseKode1Null = False Then
                    If SerieDiagnoser.HDiagnoseKode1.Length > 0 Then
                        DiagnoseNr += 1

                        ReDim Preserve .InfItem(DiagnoseNr)

                        .InfItem(DiagnoseNr) = New EpikriseDataSet.InfItem()

                        Dim iHenvDiagnose As New EpikriseDataSet.Observation()

                        iHenvDiagnose.CodedDescr = New EpikriseDataSet.CodedDescr()
                        iHenvDiagnose.CodedDescr.Concept = New EpikriseDataSet.CV()

                        If SerieDiagnoser.IsHDiagnoseBeskrivelse1Null = False Then
                            iHenvDiagnose.CodedDescr.Concept.DN = SerieDiagnoser.HDiagnoseBeskrivelse1
                        End If
                        iHenvDiagnose.CodedDescr.Concept.V = SerieDiagnoser.HDiagnoseKode1
                        iHenvDiagnose.CodedDescr.Concept.S = _S_DHCP2_type
                        .InfItem(DiagnoseNr).Item = iHenvDiagnose
                        .InfItem(DiagnoseNr).Type = New EpikriseDataSet.CS
                        .InfItem(DiagnoseNr).Type.V = "H"

                    End If
                End If

                If SerieDiagnoser.IsHDiagnoseKode2Null = False Then
                    If SerieDiagnoser.HDiagnoseKode2.Length > 0 Then
                        DiagnoseNr += 1

                        ReDim Preserve .InfItem(DiagnoseNr)

                        .InfItem(DiagnoseNr) = New EpikriseDataSet.InfItem()

                        Dim iBidiagnose As New EpikriseDataSet.Observation()
                        iBidiagnose.CodedDescr = New EpikriseDataSet.CodedDescr()
                        iBidiagnose.CodedDescr.Concept = New EpikriseDataSet.CV()
                        If SerieDiagnoser.IsHDiagnoseBeskrivelse2Null = False Then
                            iBidiagnose.CodedDescr.Concept.DN = SerieDiagnoser.HDiagnoseBeskrivelse2
                        End If
                        iBidiagnose.CodedDescr.Concept.V = SerieDiagnoser.HDiagnoseKode2
                        iBidiagnose.CodedDescr.Concept.S = _S_DHCP2_type
                        .InfItem(DiagnoseNr).Item = iBidiagnose

                        .InfItem(DiagnoseNr).Type = New EpikriseDataSet.CS
                        ' The type follows the slot, not the column. If code 1 was skipped, code 2
                        ' lands at index 0 and becomes H, and code 3 then lands at index 1 as B.
                        If DiagnoseNr > 0 Then
                            .InfItem(DiagnoseNr).Type.V = "B"
                        Else
                            .InfItem(DiagnoseNr).Type.V = "H"
                        End If

                    End If
                End If

                If SerieDiagnoser.IsHDiagnoseKode3Null = False Then
                    If SerieDiagnoser.HDiagnoseKode3.Length > 0 Then
                        DiagnoseNr += 1

                        ReDim Preserve .InfItem(DiagnoseNr)

                        .InfItem(DiagnoseNr) = New EpikriseDataSet.InfItem()

                        Dim iBidiagnose As New EpikriseDataSet.Observation()
                        iBidiagnose.CodedDescr = New EpikriseDataSet.CodedDescr()
                        iBidiagnose.CodedDescr.Concept = New EpikriseDataSet.CV()
                        If SerieDiagnoser.IsHDiagnoseBeskrivelse3Null = False Then
                            iBidiagnose.CodedDescr.Concept.DN = SerieDiagnoser.HDiagnoseBeskrivelse3
                        End If
                        iBidiagnose.CodedDescr.Concept.V = SerieDiagnoser.HDiagnoseKode3
                        iBidiagnose.CodedDescr.Concept.S = _S_DHCP2_type
                        .InfItem(DiagnoseNr).Item = iBidiagnose

                        .InfItem(DiagnoseNr).Type = New EpikriseDataSet.CS
                        ' Same rule as for code 2: with codes 1 and 2 both empty, code 3 takes
                        ' index 0 and is marked H.
                        If DiagnoseNr > 0 Then
                            .InfItem(DiagnoseNr).Type.V = "B"
                        Else
                            .InfItem(DiagnoseNr).Type.V = "H"
                        End If

                    End If
                End If
            End If


            ' Up to three comments are added in a fixed order (goal attainment, treatment content,
            ' free text), all under heading code TB; a skipped one moves the later ones down a
            ' slot.
            If rpt.IsMåloppfyllingNull = False Then
                If rpt.Måloppfylling.Length > 0 Then
                    KommentarNr += 1
                    ReDim Preserve .Comment(KommentarNr)
                    .Comment(KommentarNr) = New EpikriseDataSet.Comment
                    .Comment(KommentarNr).Heading = New EpikriseDataSet.CS
                    .Comment(KommentarNr).Heading.V = "TB"
                    .Comment(KommentarNr).Heading.DN = "Måloppfylling"
                    .Comment(KommentarNr).TextResultValue = rpt.Måloppfylling
                End If
            End If

            ' This comment is added whenever the plan table has rows, even if no measure text is
            ' found, in which case its text stays empty.
            If Felles.EpikriseDSet.tbl_Epikrise_Tiltaksplan.Count > 0 Then
                KommentarNr += 1
                ReDim Preserve .Comment(KommentarNr)
                .Comment(KommentarNr) = New EpikriseDataSet.Comment
                .Comment(KommentarNr).Heading = New EpikriseDataSet.CS
                .Comment(KommentarNr).Heading.V = "TB"
                .Comment(KommentarNr).Heading.DN = "Behandlingen har bestått av"

                Dim TiltaksInnhold As String = ""

                ' Joins the Tekst of every measure linked to each plan row that has a code, one
                ' per line. For example, texts A and B give "A", CRLF, "B", with no trailing
                ' break.
                For Each tp As EpikriseDS.tbl_Epikrise_TiltaksplanRow In Felles.EpikriseDSet.tbl_Epikrise_Tiltaksplan.Rows
                    If tp.IsTiltakskodeNull = False Then
                        For Each options As EpikriseDS.tbl_TiltakRow In tp.Gettbl_TiltakRows
                            If options.IsTekstNull = False Then
                                If TiltaksInnhold.Length > 0 Then
                                    TiltaksInnhold &= vbCrLf
                                End If
                                TiltaksInnhold &= options.Tekst
                            End If
                        Next

                    End If
                Next
                .Comment(KommentarNr).TextResultValue = TiltaksInnhold

            End If


            If rpt.IsFritekstNull = False Then
                If rpt.Fritekst.Length > 0 Then
                    KommentarNr += 1
                    ReDim Preserve .Comment(KommentarNr)
                    .Comment(KommentarNr) = New EpikriseDataSet.Comment
                    .Comment(KommentarNr).Heading = New EpikriseDataSet.CS
                    .Comment(KommentarNr).Heading.V = "TB"
                    .Comment(KommentarNr).Heading.DN = "Rapport"
                    .Comment(KommentarNr).TextResultValue = rpt.Fritekst
                End If
            End If

        End With

        ' The declaration in the result reads iso-8859-1, which is the exact form GetSignedMessage
        ' removes before embedding.
        HentHurtigrapportXML = SerializeHurtigrapportMelding(xmlMelding)

    End Function

    ''' <summary>
    ''' This and the following file properties write straight into Felles; this object keeps no copy
    ''' of the values.
    ''' </summary>
    WriteOnly Property SetDataFile() As String
        Set(ByVal value As String)
            Felles.DataBaseFil = value
        End Set
    End Property
    Property SetSystemFile() As String
        Get
            Return Felles.SystemFil
        End Get
        Set(ByVal value As String)
            Felles.SystemFil = value
        End Set
    End Property

    Property SetPostFile() As String
        Get
            Return Felles.PostFil
        End Get
        Set(ByVal value As String)
            Felles.PostFil = value
        End Set
    End Property

    Property SetRegningFile() As String
        Get
            Return Felles.RegningFil
        End Get
        Set(ByVal value As String)
            Felles.RegningFil = value
        End Set
    End Property

End Class
End Namespace
