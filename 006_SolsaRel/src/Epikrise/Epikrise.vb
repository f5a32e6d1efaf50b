' Builds a clinical discharge summary (epikrise) as XML from the data that Felles loads, wraps it
' in a message header, and gets it signed for sending. A COM-visible Epikrise class first receives
' file paths and an owner window handle through its properties; all of these settings live on
' Felles. HentEpikriseXML fills Felles.EpikriseDSet for one id, maps its rows onto an
' EpikriseDataSet.Message object graph, and serializes it. GetSignedMessage chains the steps: it
' builds the content XML, strips its declaration, splices it into the serialized MsgHead through
' HentHodeMelding, and passes the result to Sertifikat for signing. windowHandle lets the raw
' owner handle serve as a message-box owner.
Imports System.IO
Imports System.Globalization
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports EpikriseDataSet
Imports SolsaRel.BehKrav.Signatur
Imports SolsaRel.MsgHead


Namespace Epikrise
''' <summary>
''' Registers the class for COM with fixed class, interface and event GUIDs, so COM clients can
''' create it and call its public members.
''' </summary>
<ComClass("3BD1352A-0024-417C-94C5-ADDC6813A12D", "C7BD32E0-6956-4952-BE75-AE55227ECE45", _
    "BE97F1B2-316E-41D2-BD3B-0B4FEECE6334")> _
Public Class Epikrise

    ''' <summary>
    ''' These three constants repeat the GUIDs in the ComClass attribute above. Change the attribute
    ''' and the constants together so the published identifiers stay consistent.
    ''' </summary>
    Public Const ClassId As String = "3BD1352A-0024-417C-94C5-ADDC6813A12D"
    Public Const InterfaceId As String = "C7BD32E0-6956-4952-BE75-AE55227ECE45"
    Public Const EventsId As String = "BE97F1B2-316E-41D2-BD3B-0B4FEECE6334"
#Region "Interface Variable Definitions"

    ''' <summary>
    ''' Raw handle of the hosting window, set through SetMotherHWND. It stays 0 until the host sets
    ''' it, and it is used only as the owner of the "no certificate" message box in
    ''' GetSignedMessage.
    ''' </summary>
    Private _motherHWND As Integer = 0
    ''' <summary>
    ''' Written into Message.Type.V of every generated epikrise.
    ''' </summary>
    Private _tilbakemeldingsmelding_type As String = "E"
    ''' <summary>
    ''' One version string is used for both MsgVersion and MIGversion, so changing it changes both
    ''' fields.
    ''' </summary>
    Private _tilbakemeldingsmelding_msgVersion As String = "v1.1 2006-09-23"
    Private _tilbakemelding_tjenestetype As String = "N"
    Private _tilbakemelding_utstedelseTidspunkt As String = Date.Now.ToString()
    Private _tilbakemelding_godkjenningsTidspunkt As String = Date.Now.ToString()
    Private _tilbakemelding_meldingsBekreftelse As String = "N"
    ''' <summary>
    ''' Code-system identifier placed in the S attribute of every diagnosis concept, so all
    ''' diagnosis codes are declared under this one system.
    ''' </summary>
    Private _S_DHCP2_type As String = "2.16.578.1.12.4.1.1.7160"
    ''' <summary>
    ''' Default header message type, which callers can read or replace through HodeMeldingsType.
    ''' </summary>
    Private _HodeMeldingsType As String = "DFOM"
#End Region

#Region "Interface Property Set Definitions"
    ''' <summary>
    ''' Write-only, so a COM host can hand over its window handle without reading it back.
    ''' </summary>
    WriteOnly Property SetMotherHWND() As Integer
        Set(ByVal value As Integer)
            ' Stored, not validated; any integer is later wrapped in an IntPtr.
            _motherHWND = value
        End Set
    End Property
#End Region

    'Epikrise DFOM XML
    Function HentEpikriseXML(ByVal _epikriseID As Integer) As String
        ' Returns an empty string when Felles cannot load the epikrise or when no patient row was
        ' loaded. GetSignedMessage relies on that empty result to stop before signing.
        If Felles.FillEpikriseData(_epikriseID) = False Then Return ""
        'Sjekk at vi har en pasient å jobbe med
        If Felles.EpikriseDSet.tbl_Pasienter.Count <= 0 Then Return ""

        ' Only the first row of each table is used; Felles.FillEpikriseData is expected to load
        ' just the requested epikrise and its patient.
        Dim _epikrise As EpikriseDS.tbl_EpikriseRow = DirectCast(Felles.EpikriseDSet.tbl_Epikrise.Rows(0), EpikriseDS.tbl_EpikriseRow)
        Dim _pasient As EpikriseDS.tbl_PasienterRow = DirectCast(Felles.EpikriseDSet.tbl_Pasienter.Rows(0), EpikriseDS.tbl_PasienterRow)

        ' Builds the whole message object graph in memory and serializes it only at the end, so
        ' every field set below ends up in one XML document.
        Dim _me As New EpikriseDataSet.Message

        'Legger inn data
        _me.Type = New EpikriseDataSet.CS
        _me.Type.V = _tilbakemeldingsmelding_type
        _me.MsgVersion = _tilbakemeldingsmelding_msgVersion
        _me.MIGversion = _tilbakemeldingsmelding_msgVersion
        _me.GenDate = New EpikriseDataSet.TS
        ' GenDate and the default IssueDate use a fixed invariant-culture pattern, so the text
        ' does not depend on the machine's regional settings.
        _me.GenDate.V = Date.Now.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
        _me.MsgId = _epikrise.MsgId
        _me.ServRprt = New EpikriseDataSet.ServRprt
        _me.ServRprt.ServType = New EpikriseDataSet.CS
        _me.ServRprt.ServType.V = _tilbakemelding_tjenestetype
        _me.ServRprt.IssueDate = New EpikriseDataSet.TS
        _me.ServRprt.IssueDate.V = Date.Now.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
        ' IssueDate first defaults to the current time and is replaced by SisteEpikriseDato of the
        ' linked treatment series when that row exists and the date is set.
        If _epikrise.tbl_BehandlingsSerieRow IsNot Nothing Then
            If _epikrise.tbl_BehandlingsSerieRow.IsSisteEpikriseDatoNull = False Then
                _me.ServRprt.IssueDate.V = _epikrise.tbl_BehandlingsSerieRow.SisteEpikriseDato.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
            End If
        End If

        _me.ServRprt.Status = New EpikriseDataSet.CS
        ' Status defaults to "F" and is overwritten only when the epikrise row has its own Status
        ' value.
        _me.ServRprt.Status.V = "F"
        If _epikrise.IsStatusNull = False Then
            _me.ServRprt.Status.V = _epikrise.Status
        End If

        _me.ServRprt.MsgDescr = "Epikrise"

        'Legervikar - Hvem har ført pasienten og sannsynligvis også redigert/rettet
        If _epikrise.tbl_BehandlingsSerieRow IsNot Nothing Then
            ' A requester is written only when the treatment series has a RelatertBehandler value,
            ' and that value becomes the professional's Id.
            If _epikrise.tbl_BehandlingsSerieRow.IsRelatertBehandlerNull = False Then
                Dim _behandler As EpikriseDS.tbl_LegerRow = Nothing
                ' Prefers the doctor reached through the Lege1 relation and falls back to Lege2.
                ' If neither relation resolves, no Requester element is written even though
                ' RelatertBehandler is set.
                If _epikrise.tbl_BehandlingsSerieRow.tbl_LegerRowBySerieLege1Rel IsNot Nothing Then
                    _behandler = _epikrise.tbl_BehandlingsSerieRow.tbl_LegerRowBySerieLege1Rel
                ElseIf _epikrise.tbl_BehandlingsSerieRow.tbl_LegerRowBySerieLege2Rel IsNot Nothing Then
                    _behandler = _epikrise.tbl_BehandlingsSerieRow.tbl_LegerRowBySerieLege2Rel
                End If


                If _behandler IsNot Nothing Then
                    _me.ServRprt.Requester = New EpikriseDataSet.Requester
                    _me.ServRprt.Requester.Role = New EpikriseDataSet.CS
                    _me.ServRprt.Requester.Role.V = "REQ"
                    _me.ServRprt.Requester.HCP = New EpikriseDataSet.HCP
                    Dim _hcProf As New EpikriseDataSet.HCProf
                    ' The doctor's name comes from the Leger row, while the Id comes from the
                    ' series' RelatertBehandler column and not from the doctor row.
                    _hcProf.Name = _behandler.Navn
                    'Organisasjonsnummeret
                    If _epikrise.tbl_BehandlingsSerieRow.IsRelatertBehandlerNull = False Then
                        _hcProf.Id = _epikrise.tbl_BehandlingsSerieRow.RelatertBehandler
                    End If
                    _hcProf.TypeId = New EpikriseDataSet.CS
                    _hcProf.TypeId.V = "HPR"
                    _me.ServRprt.Requester.HCP.Item = _hcProf
                End If


            End If
        End If


        'Terapeut
        If _epikrise.IsTerapeutIDNull = False AndAlso Felles.EpikriseDSet.tbl_Terapeuter.Count > 0 Then
            ' The service provider is taken from the first loaded therapist row. TerapeutID is
            ' only checked for null here, not matched against that row.
            Dim _terapeut As EpikriseDS.tbl_TerapeuterRow = DirectCast(Felles.EpikriseDSet.tbl_Terapeuter.Rows(0), EpikriseDS.tbl_TerapeuterRow)

            _me.ServRprt.ServProvider = New EpikriseDataSet.ServProvider
            _me.ServRprt.ServProvider.Role = New EpikriseDataSet.CS
            _me.ServRprt.ServProvider.Role.V = "SPR"
            _me.ServRprt.ServProvider.HCP = New EpikriseDataSet.HCP

            Dim _hcProf As New EpikriseDataSet.HCProf
            _hcProf.Name = _terapeut.Navn
            ' The therapist Id is left unset when hnr is null. The name and the HPR type code are
            ' still written.
            If _terapeut.IshnrNull() = False Then
                _hcProf.Id = _terapeut.hnr
            End If
            _hcProf.TypeId = New EpikriseDataSet.CS
            _hcProf.TypeId.V = "HPR"
            _me.ServRprt.ServProvider.HCP.Item = _hcProf
        End If


        _me.ServRprt.Patient = New EpikriseDataSet.Patient
        ' Composes "Etternavn, Fornavn". With only a surname the result keeps the trailing ", ".
        ' With only a first name it is the bare first name. With neither it is an empty string.
        Dim _strNavn As String = ""
        If _pasient.IsPasEtternavnNull() = False Then
            _strNavn = _pasient.PasEtternavn & ", "
        End If
        If _pasient.IsPasFornavnNull() = False Then
            _strNavn += _pasient.PasFornavn
        End If
        _me.ServRprt.Patient.Name = _strNavn

        If _pasient.IsKjønnNull() = False Then
            _me.ServRprt.Patient.Sex = New EpikriseDataSet.CS
            ' Maps the stored letter to the numeric code: "M" becomes 1 and "K" becomes 2. Any
            ' other non-null value becomes 9 "Ikke spesifisert". A null value writes no Sex
            ' element at all.
            Select Case _pasient.Kjønn
                Case "M" '1=Mann , 2 = Kvinne, 9 = Ikke spesifisert
                    _me.ServRprt.Patient.Sex.V = "1"
                    _me.ServRprt.Patient.Sex.DN = "Mann"
                Case "K"
                    _me.ServRprt.Patient.Sex.V = "2"
                    _me.ServRprt.Patient.Sex.DN = "Kvinne"
                Case Else
                    _me.ServRprt.Patient.Sex.V = "9"
                    _me.ServRprt.Patient.Sex.DN = "Ikke spesifisert"
            End Select
        End If

        'Identifikator
        If _pasient.IsIdentifikatorTypeNull = False AndAlso _pasient.IsIdentifikatorNull = False Then
            ' Both the type and the identifier must be present; if either is missing, neither
            ' OffId nor TypeOffId is written.
            _me.ServRprt.Patient.OffId = _pasient.Identifikator
            _me.ServRprt.Patient.TypeOffId = New EpikriseDataSet.CS
            Dim _identifikatorType As String = _pasient.IdentifikatorType
            _me.ServRprt.Patient.TypeOffId.V = _identifikatorType
            ' Known type codes get a display name. Any other code is still written as V, but
            ' without DN.
            Select Case _identifikatorType
                Case "FNR"
                    _me.ServRprt.Patient.TypeOffId.DN = "Fødselsnummer"
                Case "DNR"
                    _me.ServRprt.Patient.TypeOffId.DN = "D-nunmmer"
                Case "HNR"
                    _me.ServRprt.Patient.TypeOffId.DN = "H-nummer (nødnummer)"
                Case "PNR"
                    _me.ServRprt.Patient.TypeOffId.DN = "Passnummer"
                Case "UID"
                    _me.ServRprt.Patient.TypeOffId.DN = "Utenlandsk personID"
            End Select

        End If

        'Fødselsdato
        If _pasient.IsFødselsdatoNull() = False Then
            _me.ServRprt.Patient.DateOfBirth = New EpikriseDataSet.TS
            ' Birth date is written as date only, without a time part.
            _me.ServRprt.Patient.DateOfBirth.V = _pasient.Fødselsdato.ToString("yyyy-MM-dd")
        End If

        ' The report always carries exactly one Event. The diagnosis, history and text items below
        ' are all attached to it.
        ReDim _me.ServRprt.Event(0)
        _me.ServRprt.Event(0) = New EpikriseDataSet.Event

        With _me.ServRprt.Event(0)
            .ServType = New EpikriseDataSet.CS
            .ServType.V = "N"
            .Id = "1"
            ' Both counters start at -1, so the first increment gives index 0. Each ReDim Preserve
            ' then grows the array by one and keeps earlier entries. If nothing is added, InfItem
            ' or Comment stays Nothing.
            Dim _infVelger As Integer = -1
            Dim _comVelger As Integer = -1
            If Felles.EpikriseDSet.tbl_BehandlingsSerie.Rows.Count > 0 Then
                '###############################################################
                '############### Setter hoveddiagnose(r) #######################
                '###############################################################
                Dim _epikrieDiagnose As EpikriseDS.tbl_BehandlingsSerieRow = DirectCast(Felles.EpikriseDSet.tbl_BehandlingsSerie.Rows(0), EpikriseDS.tbl_BehandlingsSerieRow)
                ' A diagnosis is added only when its code is non-null and non-empty. The first
                ' code, when present, is always tagged "H".
                If _epikrieDiagnose.IsHDiagnoseKode1Null = False AndAlso _epikrieDiagnose.HDiagnoseKode1.Length > 0 Then
                    _infVelger += 1
                    ReDim Preserve .InfItem(_infVelger)
                    .InfItem(_infVelger) = New EpikriseDataSet.InfItem
                    Dim _observ As New EpikriseDataSet.Observation
                    _observ.CodedDescr = New EpikriseDataSet.CodedDescr
                    _observ.CodedDescr.Concept = New EpikriseDataSet.CV
                    If _epikrieDiagnose.IsHDiagnoseBeskrivelse1Null = False Then
                        _observ.CodedDescr.Concept.DN = _epikrieDiagnose.HDiagnoseBeskrivelse1
                    End If
                    _observ.CodedDescr.Concept.V = _epikrieDiagnose.HDiagnoseKode1
                    _observ.CodedDescr.Concept.S = _S_DHCP2_type
                    .InfItem(_infVelger).Item = _observ
                    .InfItem(_infVelger).Type = New EpikriseDataSet.CS
                    .InfItem(_infVelger).Type.V = "H"
                End If


                If _epikrieDiagnose.IsHDiagnoseKode2Null = False AndAlso _epikrieDiagnose.HDiagnoseKode2.Length > 0 Then
                    _infVelger += 1
                    ReDim Preserve .InfItem(_infVelger)
                    .InfItem(_infVelger) = New EpikriseDataSet.InfItem
                    Dim _observ As New EpikriseDataSet.Observation
                    _observ.CodedDescr = New EpikriseDataSet.CodedDescr
                    _observ.CodedDescr.Concept = New EpikriseDataSet.CV
                    If _epikrieDiagnose.IsHDiagnoseBeskrivelse2Null = False Then
                        _observ.CodedDescr.Concept.DN = _epikrieDiagnose.HDiagnoseBeskrivelse2
                    End If
                    _observ.CodedDescr.Concept.V = _epikrieDiagnose.HDiagnoseKode2
                    _observ.CodedDescr.Concept.S = _S_DHCP2_type
                    .InfItem(_infVelger).Item = _observ
                    .InfItem(_infVelger).Type = New EpikriseDataSet.CS
                    ' The type depends on position, not on which code slot the value came from.
                    ' Example: if code 1 is empty and codes 2 and 3 are filled, code 2 lands at
                    ' index 0 tagged "H" and code 3 lands at index 1 tagged "B".
                    If _infVelger > 0 Then
                        .InfItem(_infVelger).Type.V = "B"
                    Else
                        .InfItem(_infVelger).Type.V = "H"
                    End If
                End If

                If _epikrieDiagnose.IsHDiagnoseKode3Null = False AndAlso _epikrieDiagnose.HDiagnoseKode3.Length > 0 Then
                    _infVelger += 1
                    ReDim Preserve .InfItem(_infVelger)
                    .InfItem(_infVelger) = New EpikriseDataSet.InfItem
                    Dim _observ As New EpikriseDataSet.Observation
                    _observ.CodedDescr = New EpikriseDataSet.CodedDescr
                    _observ.CodedDescr.Concept = New EpikriseDataSet.CV
                    If _epikrieDiagnose.IsHDiagnoseBeskrivelse3Null = False Then
                        _observ.CodedDescr.Concept.DN = _epikrieDiagnose.HDiagnoseBeskrivelse3
                    End If
                    _observ.CodedDescr.Concept.V = _epikrieDiagnose.HDiagnoseKode3
                    _observ.CodedDescr.Concept.S = _S_DHCP2_type
                    .InfItem(_infVelger).Item = _observ
                    .InfItem(_infVelger).Type = New EpikriseDataSet.CS
                    If _infVelger > 0 Then
                        .InfItem(_infVelger).Type.V = "B"
                    Else
                        .InfItem(_infVelger).Type.V = "H"
                    End If
                End If

            End If

            '###############################################################
            '############### Setter anamnese ###############################
            '###############################################################
            Dim _anamnese As String = ""
            ' One flag from Felles decides where both anamnese and sykehistorie come from. When it
            ' is true, the text comes from the first journal row's Notater. Otherwise it comes
            ' from the epikrise row's own column.
            Dim _anamneseJournalKoblet As Boolean = Felles.ErAnamneseKoblet()
            If _anamneseJournalKoblet = True Then
                'Anamnese
                If Felles.EpikriseDSet.tbl_Pasienter_AnamneseJournal.Rows.Count > 0 Then
                    Dim _anamneseFelt As EpikriseDS.tbl_Pasienter_AnamneseJournalRow = DirectCast(Felles.EpikriseDSet.tbl_Pasienter_AnamneseJournal.Rows(0), EpikriseDS.tbl_Pasienter_AnamneseJournalRow)
                    If _anamneseFelt.IsNotaterNull = False AndAlso _anamneseFelt.Notater.Length > 0 Then
                        _anamnese = _anamneseFelt.Notater
                    End If
                End If
            Else
                If _epikrise.IsAnamneseNull = False AndAlso _epikrise.Anamnese.Length > 0 Then
                    _anamnese = _epikrise.Anamnese
                End If
            End If
            ' The anamnese item is added only when the chosen source gave non-empty text. It
            ' shares the InfItem counter with the diagnoses, so it follows any diagnosis entries.
            If _anamnese.Length > 0 Then
                _infVelger += 1
                ReDim Preserve .InfItem(_infVelger)
                .InfItem(_infVelger) = New EpikriseDataSet.InfItem
                .InfItem(_infVelger).Type = New EpikriseDataSet.CS
                .InfItem(_infVelger).Type.V = "ANAM"
                .InfItem(_infVelger).Type.DN = "Anamnese"
                Dim _observ As New EpikriseDataSet.Observation
                _observ.Comment = "Anamnese"
                _observ.Description = _anamnese
                .InfItem(_infVelger).Item = _observ
            End If

            '###############################################################
            '############### Setter sykehistorie ###########################
            '###############################################################
            Dim _sykehistorie As String = ""
            ' Reuses the flag read once above, so anamnese and sykehistorie always come from the
            ' same kind of source.
            If _anamneseJournalKoblet = True Then
                'Sykehistorie
                If Felles.EpikriseDSet.tbl_Pasienter_SykehistorieJournal.Rows.Count > 0 Then
                    Dim _sykehistorieFelt As EpikriseDS.tbl_Pasienter_SykehistorieJournalRow = DirectCast(Felles.EpikriseDSet.tbl_Pasienter_SykehistorieJournal.Rows(0), EpikriseDS.tbl_Pasienter_SykehistorieJournalRow)
                    If _sykehistorieFelt.IsNotaterNull = False AndAlso _sykehistorieFelt.Notater.Length > 0 Then
                        _sykehistorie = _sykehistorieFelt.Notater
                    End If
                End If
            Else
                If _epikrise.IsSykehistorieNull = False AndAlso _epikrise.Sykehistorie.Length > 0 Then
                    _sykehistorie = _epikrise.Sykehistorie
                End If
            End If
            ' Same rule as anamnese: the item is added only for non-empty text and is appended
            ' after all earlier InfItems. Type V is again "ANAM", and the two are told apart by DN
            ' and Comment.
            If _sykehistorie.Length > 0 Then
                _infVelger += 1
                ReDim Preserve .InfItem(_infVelger)
                .InfItem(_infVelger) = New EpikriseDataSet.InfItem
                .InfItem(_infVelger).Type = New EpikriseDataSet.CS
                .InfItem(_infVelger).Type.V = "ANAM"
                .InfItem(_infVelger).Type.DN = "Sykehistorie"
                Dim _observ As New EpikriseDataSet.Observation
                _observ.Comment = "Sykehistorie"
                _observ.Description = _sykehistorie
                .InfItem(_infVelger).Item = _observ
            End If

            '###############################################################
            '############### Setter helsetilstand  #########################
            '###############################################################
            If _epikrise.IsStatus_presensNull = False AndAlso _epikrise.Status_presens.Length > 0 Then
                ' Free-text sections become Comment entries headed "TB". Their order in the array
                ' follows the order of these blocks: status presens, målsetting, tiltak,
                ' behandlingsrapport, status etter behandling, måloppfylling, merknad. Empty or
                ' null fields are skipped.
                _comVelger += 1
                ReDim Preserve .Comment(_comVelger)
                .Comment(_comVelger) = New EpikriseDataSet.Comment
                .Comment(_comVelger).Heading = New EpikriseDataSet.CS
                .Comment(_comVelger).Heading.V = "TB"
                .Comment(_comVelger).Heading.DN = "Status Presens"
                .Comment(_comVelger).TextResultValue = _epikrise.Status_presens
            End If

            '###############################################################
            '############### Setter målsetting  ############################
            '###############################################################
            If _epikrise.IsMålsettingNull = False AndAlso _epikrise.Målsetting.Length > 0 Then
                _comVelger += 1
                ReDim Preserve .Comment(_comVelger)
                .Comment(_comVelger) = New EpikriseDataSet.Comment
                .Comment(_comVelger).Heading = New EpikriseDataSet.CS
                .Comment(_comVelger).Heading.V = "TB"
                .Comment(_comVelger).Heading.DN = "Målsetting"
                .Comment(_comVelger).TextResultValue = _epikrise.Målsetting
            End If

            '###############################################################
            '############### Setter tiltak  ############################
            '###############################################################
            If Felles.EpikriseDSet.tbl_Epikrise_Tiltaksplan.Count > 0 Then
                ' The Tiltak comment is created whenever any plan rows exist, even if none of them
                ' yields text. In that case TextResultValue ends up as an empty string.
                _comVelger += 1
                ReDim Preserve .Comment(_comVelger)
                .Comment(_comVelger) = New EpikriseDataSet.Comment
                .Comment(_comVelger).Heading = New EpikriseDataSet.CS
                .Comment(_comVelger).Heading.V = "TB"
                .Comment(_comVelger).Heading.DN = "Tiltak"
                Dim _strTiltak As String = ""
                ' Gathers the Tekst of every tbl_Tiltak child row of every plan row that has a
                ' Tiltakskode. The texts are joined with CRLF and no leading separator: texts "A"
                ' and "B" give "A" CRLF "B".
                For Each _tiltakksplanRow As EpikriseDS.tbl_Epikrise_TiltaksplanRow In Felles.EpikriseDSet.tbl_Epikrise_Tiltaksplan.Rows
                    If _tiltakksplanRow.IsTiltakskodeNull = False Then
                        Dim _tiltakRader As EpikriseDS.tbl_TiltakRow()
                        _tiltakRader = _tiltakksplanRow.Gettbl_TiltakRows()

                        For Each _tiltak As EpikriseDS.tbl_TiltakRow In _tiltakRader
                            If _tiltak.IsTekstNull() = False Then
                                If _strTiltak.Length > 0 Then
                                    _strTiltak += vbCrLf
                                End If
                                _strTiltak += _tiltak.Tekst
                            End If
                        Next

                    End If
                Next
                ' Assigned after the loop, because the text is built up across all plan rows
                ' first.
                .Comment(_comVelger).TextResultValue = _strTiltak
            End If

            '###############################################################
            '############### Setter behandlingsrapport  ####################
            '###############################################################
            If _epikrise.IsBehandlingsrapportNull = False AndAlso _epikrise.Behandlingsrapport.Length > 0 Then
                _comVelger += 1
                ReDim Preserve .Comment(_comVelger)
                .Comment(_comVelger) = New EpikriseDataSet.Comment
                .Comment(_comVelger).Heading = New EpikriseDataSet.CS
                .Comment(_comVelger).Heading.V = "TB"
                .Comment(_comVelger).Heading.DN = "Behandlingsrapport"
                .Comment(_comVelger).TextResultValue = _epikrise.Behandlingsrapport
            End If

            '###############################################################
            '############### Setter status etter behandling  ###############
            '###############################################################
            If _epikrise.IsStatusEtterBehandlingNull = False AndAlso _epikrise.StatusEtterBehandling.Length > 0 Then
                _comVelger += 1
                ReDim Preserve .Comment(_comVelger)
                .Comment(_comVelger) = New EpikriseDataSet.Comment
                .Comment(_comVelger).Heading = New EpikriseDataSet.CS
                .Comment(_comVelger).Heading.V = "TB"
                .Comment(_comVelger).Heading.DN = "Status Etter Behandling"
                .Comment(_comVelger).TextResultValue = _epikrise.StatusEtterBehandling
            End If

            '###############################################################
            '############### Setter måloppfylling  #########################
            '###############################################################
            If _epikrise.IsMåloppfyllingNull = False AndAlso _epikrise.Måloppfylling.Length > 0 Then
                _comVelger += 1
                ReDim Preserve .Comment(_comVelger)
                .Comment(_comVelger) = New EpikriseDataSet.Comment
                .Comment(_comVelger).Heading = New EpikriseDataSet.CS
                .Comment(_comVelger).Heading.V = "TB"
                .Comment(_comVelger).Heading.DN = "Måloppfylling"
                .Comment(_comVelger).TextResultValue = _epikrise.Måloppfylling
            End If

            '###############################################################
            '############### Setter merknad  ###############################
            '###############################################################
            If _epikrise.IsMerknadNull = False AndAlso _epikrise.Merknad.Length > 0 Then
                _comVelger += 1
                ReDim Preserve .Comment(_comVelger)
                .Comment(_comVelger) = New EpikriseDataSet.Comment
                .Comment(_comVelger).Heading = New EpikriseDataSet.CS
                .Comment(_comVelger).Heading.V = "TB"
                .Comment(_comVelger).Heading.DN = "Merknad"
                .Comment(_comVelger).TextResultValue = _epikrise.Merknad
            End If

        End With

        ' The returned XML declaration already names iso-8859-1, which GetSignedMessage depends on
        ' when it strips the declaration.
        Return SerializeEpikriseMelding(_me)

    End Function

    'XML-dokumentet med hode og innhold
    Function HentHodeMelding(ByVal _dokument As String) As String
        ' Felles.KlargjorHode must run first so that Felles.MsgHead is filled before it is
        ' serialized.
        Felles.KlargjorHode()
        Dim _returstring As String = Me.SerializeHodeMelding(Felles.MsgHead)

        ' Splices the content document into the header by text replacement. This works only if the
        ' serialized header contains an empty "<Content />" element. Otherwise the string is
        ' returned unchanged, without the document.
        Return _returstring.Replace("<Content />", "<Content>" & vbCrLf & _dokument & vbCrLf & "</Content>")
    End Function

    'Signer utgående melding
    ReadOnly Property GetSignedMessage(ByVal epikriseIdnr As Integer, ByVal FindByIssuerName As String, ByVal KeyUsageNonRepudiation As Boolean, ByVal FilterOutExpiredCertificates As Boolean, ByVal FilterOnlyValidAndNotExpiredCertificates As Boolean) As String
        Get
            '1. Hent epikrisen i XML-format
            Dim _epikriseMelding As String = Me.HentEpikriseXML(epikriseIdnr)
            '2. Trenger bare å ha innholdet av melding, ikke hodet
            _epikriseMelding = _epikriseMelding.Replace("<?xml version=""1.0"" encoding=""iso-8859-1""?>", "")
            '2.1 Fjerner evt. mellomrom
            _epikriseMelding = _epikriseMelding.TrimStart
            'Sjekk om feltet er tomt.. hvis det er blitt det, avslutt
            If _epikriseMelding.Length = 0 Then
                ' The declaration is removed by exact text match, which relies on
                ' SerializeEpikriseMelding having rewritten the encoding name to iso-8859-1. An
                ' empty result, including the empty string from HentEpikriseXML, ends the process
                ' with "" before any header is built or signing starts.
                Return ""
            End If
            '3. Putter innoldet av epikrisemeldingen inn i hodet
            Dim _hodeMelding As String = HentHodeMelding(_epikriseMelding)
            '4. Send med hode-melding for signering.
            Dim serf As New Sertifikat
            ' The caller's certificate filters are copied onto a fresh Sertifikat, so each call
            ' selects a certificate with exactly the options passed in.
            serf.FindByIssuerName = FindByIssuerName
            serf.KeyUsageNonRepudiation = KeyUsageNonRepudiation
            serf.FilterOutExpiredCertificates = FilterOutExpiredCertificates
            serf.FilterOnlyValidAndNotExpiredCertificates = FilterOnlyValidAndNotExpiredCertificates


            ' SignerXMLinnhold answers "I" when no certificate was chosen. That case is turned
            ' into an empty result after the user is told that signing was cancelled.
            Dim _signertHodeMelding As String = serf.SignerXMLinnhold(_hodeMelding)
            If _signertHodeMelding = "I" Then
                _signertHodeMelding = ""

                ' The stored host handle is wrapped as an IWin32Window so the message box is owned
                ' by the host's window.
                MessageBox.Show(New windowHandle(New IntPtr(_motherHWND)), "Ingen sertifikat valgt.", "Signering avbrutt", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' The result is either the signed header message or an empty string, which callers can
            ' use to detect that nothing was signed.
            Return _signertHodeMelding

        End Get
    End Property

    'Last ut som streng
    Private Function SerializeEpikriseMelding(ByRef _message As EpikriseDataSet.Message) As String
        ' Serializing into a StringWriter gives a declaration naming UTF-16. The Replace only
        ' changes that declared name; the returned value is still an in-memory string, and whoever
        ' writes it out decides the actual byte encoding.
        Dim _serializer As New XmlSerializer(_message.GetType())
        Dim _writer As New StringWriter()
        _serializer.Serialize(_writer, _message)
        Dim _s As String = _writer.ToString
        _s = _s.Replace("UTF-16", "iso-8859-1").Replace("utf-16", "iso-8859-1")
        Return _s
    End Function
    Private Function SerializeHodeMelding(ByRef _message As SolsaRel.MsgHead.MsgHead) As String
        ' After serialization the attribute order is normalized, because the root-tag Replace
        ' below matches one exact attribute sequence. That Replace then rewrites the root MsgHead
        ' tag with the namespace declarations and schemaLocation, and the encoding name is
        ' relabelled as in SerializeEpikriseMelding.
        Dim _serializer As New XmlSerializer(_message.GetType())
        Dim _writer As New StringWriter()
        _serializer.Serialize(_writer, _message)
        Dim _s As String = _writer.ToString
        ' Mono writes xmlns:xsd before xmlns:xsi; this puts them in the order the Replace below looks for.
        _s = _s.Replace("xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance""", "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""")
        'Må fjerne unødvendige namespace-navn
        _s = _s.Replace("<MsgHead xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns=""http://www.kith.no/xmlstds/msghead/2006-05-24"">", "<MsgHead xmlns=""http://www.kith.no/xmlstds/msghead/2006-05-24"" xmlns:kith=""http://www.kith.no/xmlstds"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema.xsd"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""http://www.kith.no/xmlstds/msghead/2006-05-24 MsgHead-v1_2.xsd"">").Replace("UTF-16", "iso-8859-1").Replace("utf-16", "iso-8859-1")
        Return _s
    End Function

    ''' <summary>
    ''' Plain read/write access to _HodeMeldingsType, whose default is "DFOM".
    ''' </summary>
    Property HodeMeldingsType() As String
        Get
            Return _HodeMeldingsType
        End Get
        Set(ByVal Value As String)
            _HodeMeldingsType = Value
        End Set
    End Property

    ''' <summary>
    ''' The path is stored on Felles rather than on this object, so the data loading in
    ''' HentEpikriseXML can use it.
    ''' </summary>
    Public WriteOnly Property SetDataFile() As String
        Set(ByVal Value As String)
            Felles.DataBaseFil = Value
        End Set
    End Property

    ''' <summary>
    ''' Passes straight through to Felles.SystemFil in both directions, so the value read back is
    ''' whatever Felles currently holds.
    ''' </summary>
    Public Property SetSystemFile() As String
        Get
            Return Felles.SystemFil
        End Get
        Set(ByVal Value As String)
            Felles.SystemFil = Value
        End Set
    End Property

    ''' <summary>
    ''' Passes straight through to Felles.PostFil.
    ''' </summary>
    Public Property SetPostFile() As String
        Get
            Return Felles.PostFil
        End Get
        Set(ByVal Value As String)
            Felles.PostFil = Value
        End Set
    End Property

    ''' <summary>
    ''' Passes straight through to Felles.RegningFil.
    ''' </summary>
    Public Property SetRegningFile() As String
        Get
            Return Felles.RegningFil
        End Get
        Set(ByVal Value As String)
            Felles.RegningFil = Value
        End Set
    End Property


End Class

''' <summary>
''' Adapter that presents a raw window handle as an IWin32Window, so WinForms dialogs can use a
''' window owned by a COM host as their owner.
''' </summary>
Public Class windowHandle
    Implements System.Windows.Forms.IWin32Window
    'Vindukontroll
    Private m_handleValue As System.IntPtr

    ''' <summary>
    ''' Keeps the handle exactly as given; no check is made that it refers to a live window.
    ''' </summary>
    Public Sub New(ByVal handleValue As System.IntPtr)
        'Vindukontroll
        m_handleValue = handleValue
    End Sub

    ''' <summary>
    ''' Returns the stored handle unchanged on every call.
    ''' </summary>
    Public ReadOnly Property Handle() As System.IntPtr Implements _
       System.Windows.Forms.IWin32Window.Handle
        Get
            Return m_handleValue
        End Get
    End Property

End Class
End Namespace
