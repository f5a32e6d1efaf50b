' Builds the outgoing claim held in the shared felles.BehandlerKrav object from the rows of
' felles.XMLDataSet, and returns it as XML text. KlargjorBehandlerkrav walks the input rows and
' appends one Enkeltregning per row that has a BID. It passes credit rows to GenererKreditering
' and treatment rows to GenererBehandling, which reads patient, series, therapist and EEA rows
' from felles.ATData. GenererBehandling hands the tariff columns to LeggTilTakster, which feeds
' each one to LeggTilKode; that method appends Takst lines and adds to the class fields that roll
' up into the claim-wide total. ReturnerBehandlerkravXML serializes whatever the object holds, so
' its output reflects a claim only after KlargjorBehandlerkrav has filled it.
Imports System.Xml
Imports System.IO
Imports System.Xml.Serialization
Namespace BehKrav.UtData
''' <summary>
''' The fields below are shared by all the methods. A later run on the same instance starts from the
''' values that KlargjorBehandlerkrav and GenererBehandling reset, not from the initialisers.
''' </summary>
Friend Class FillUtData

    ''' <summary>
    ''' Counts only treatment entries, not credit entries. It becomes Krav.AntallRegninger and
    ''' decides whether Krav is written at all.
    ''' </summary>
    Private _antallEnkeltRegninger As Integer = 0
    ''' <summary>
    ''' Sum of every treatment's refund in one run. It grows after each GenererBehandling and is
    ''' written to Krav.SumKravSamlet.
    ''' </summary>
    Private _totaltSamletKrav As Decimal = 0
    ''' <summary>
    ''' Refund total for the treatment being built. GenererBehandling zeroes it and only LeggTilKode
    ''' adds to it.
    ''' </summary>
    Private _samletKrav As Decimal
    ''' <summary>
    ''' FriKort amount of the current treatment, copied in LeggTilTakster and emitted as
    ''' EgenandelHonorar when it is nonzero.
    ''' </summary>
    Private _samletFrikort As Decimal


    ''' <summary>
    ''' Serializes felles.BehandlerKrav by its runtime type into a StringWriter and returns the XML
    ''' text without its declaration.
    ''' </summary>
    Friend Function ReturnerBehandlerkravXML() As String
        Dim ser As XmlSerializer
        ser = New XmlSerializer(felles.BehandlerKrav.GetType)
        Dim writer As StringWriter = New StringWriter
        ser.Serialize(writer, felles.BehandlerKrav)
        ' A StringWriter reports UTF-16, so the serializer writes a utf-16 declaration. Each of
        ' the three known declaration forms is removed and the whitespace after it trimmed, so the
        ' result starts directly at the root element.
        Return writer.ToString.Replace("<?xml version=""1.0"" encoding=""utf-16""?>", "").TrimStart.Replace("<?xml version=""1.0"" encoding=""utf-8""?>", "").TrimStart.Replace("<?xml version=""1.0"" encoding=""iso-8859-1""?>", "").TrimStart
    End Function

    ''' <summary>
    ''' The counters are reset here, but the Enkeltregning array on the shared object is not
    ''' cleared. New entries are appended after any that are already there.
    ''' </summary>
    Friend Sub KlargjorBehandlerkrav()
        _antallEnkeltRegninger = 0
        _totaltSamletKrav = 0
        ' -1 means no row carried a therapist. Otherwise the last row with a non-null TID decides
        ' which therapist supplies the practice type and the account.
        Dim _terapeutID As Integer = -1
        Try
            For Each XMLRow As XMLInnDataSet.OXMLGDRow In felles.XMLDataSet.Rows
                ' Rows without a BID produce no entry and are not counted.
                If Not XMLRow.IsBIDNull Then
                    If Not XMLRow.IsTIDNull Then _terapeutID = XMLRow.TID

                    ' The entry is linked into the array before it is filled. The Generer methods
                    ' fill it later through the same reference.
                    Dim _enkeltregning As New BehandlerKrav.Enkeltregning

                    If felles.BehandlerKrav.Enkeltregning Is Nothing Then
                        felles.BehandlerKrav.Enkeltregning = New BehandlerKrav.Enkeltregning(0) {}
                        felles.BehandlerKrav.Enkeltregning(0) = _enkeltregning
                    Else
                        ' The current length is also the index of the new last slot. A length of 2
                        ' grows to upper bound 2, giving three elements, and the new entry lands
                        ' at index 2.
                        Dim _newSize As Integer = CType(felles.BehandlerKrav.Enkeltregning, Array).GetLength(0)
                        ReDim Preserve felles.BehandlerKrav.Enkeltregning(_newSize)
                        felles.BehandlerKrav.Enkeltregning(_newSize) = _enkeltregning
                    End If

                    ' A null K is treated as a treatment. Credit rows still get an entry but are
                    ' not counted in _antallEnkeltRegninger.
                    If Not XMLRow.IsKNull AndAlso XMLRow.K = True Then
                        GenererKreditering(XMLRow, _enkeltregning)
                    Else
                        GenererBehandling(XMLRow, _enkeltregning)
                        ' Counted even when GenererBehandling leaves the entry empty because the
                        ' patient has no birth date.
                        _antallEnkeltRegninger += 1
                    End If

                End If

            Next
        Catch ex As Exception
            ' Any exception ends the loop. The message is shown and the method carries on with the
            ' entries built so far, so the account, totals and EPJ fields below are still written.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Feil")
        End Try


        If _terapeutID <> -1 Then
            Dim _tRow As ATDataSet.tbl_TerapeuterRow = felles.ATData.tbl_Terapeuter.FindByID(_terapeutID)
            If _tRow IsNot Nothing Then
                ' Practice type is copied only when nonzero, so a zero keeps whatever value the
                ' claim already held.
                If CType(_tRow.PraksisType, Integer) <> 0 Then
                    felles.BehandlerKrav.Praksistype = CType(_tRow.PraksisType, Integer)
                End If
                ' True picks the personal account and false the company account. Dots are
                ' stripped, so 1234.56.78901 becomes 12345678901. A null in the chosen column
                ' leaves Konto unchanged.
                If _tRow.Oppgjørsvalg = True Then
                    If Not _tRow.IsBankKontoNrNull Then felles.BehandlerKrav.Konto = _tRow.BankKontoNr.Replace(".", "")
                Else
                    If Not _tRow.IsFirmaBankKontoNrNull Then felles.BehandlerKrav.Konto = _tRow.FirmaBankKontoNr.Replace(".", "")
                End If
            End If
        End If

        ' With no treatment entries in this run (only credits, or no usable rows), Krav is not set
        ' here and keeps whatever it held.
        If _antallEnkeltRegninger > 0 Then
            felles.BehandlerKrav.Krav = New BehandlerKrav.Krav With {.AntallRegninger = _antallEnkeltRegninger, .SumKravSamlet = New BehandlerKrav.MO}
            felles.BehandlerKrav.Krav.SumKravSamlet.U = "NOK"
            felles.BehandlerKrav.Krav.SumKravSamlet.V = _totaltSamletKrav
            felles.BehandlerKrav.Krav.SumKravSamlet.VSpecified = True
        End If
        ' The EPJ name is written only when non-empty, and the version only together with a name.
        If felles.NavnEPJ IsNot Nothing AndAlso Len(felles.NavnEPJ) > 0 Then
            felles.BehandlerKrav.navnEPJ = felles.NavnEPJ
            If felles.VersjonEPJ IsNot Nothing AndAlso Len(felles.VersjonEPJ) > 0 Then felles.BehandlerKrav.versjonEPJ = felles.VersjonEPJ
        End If

    End Sub

    ''' <summary>
    ''' Marks the entry as a credit pointing at the GUID of the credited treatment. With no KGUID on
    ''' the input row, the GUID comes from the stored treatment found by BID. If that treatment has
    ''' no GUID, the entry gets neither Guid nor the credit flag. The GUID is wrapped in braces, so
    ''' abc becomes {abc}.
    ''' </summary>
    Private Sub GenererKreditering(ByRef _row As XMLInnDataSet.OXMLGDRow, ByRef _enkeltregning As BehandlerKrav.Enkeltregning)
        'og det er kreditering 
        If _row.IsKGUIDNull Then
            'det er kreditering på eksisterende behandling
            Dim _exsistingBeh As ATDataSet.tbl_BehandlingRow = felles.ATData.tbl_Behandling.FindByID(_row.BID)
            If Not _exsistingBeh.IsGUIDnrNull Then
                _enkeltregning.Guid = "{" & _exsistingBeh.GUIDnr & "}"
                _enkeltregning.Kreditering = True
                _enkeltregning.KrediteringSpecified = True
            End If
        Else
            'det er kreditering på nyoppretta behandling
            _enkeltregning.Guid = "{" & _row.KGUID & "}"
            _enkeltregning.Kreditering = True
            _enkeltregning.KrediteringSpecified = True
        End If

    End Sub
    ''' <summary>
    ''' Fills a treatment entry from the stored series (SID), treatment (BID), patient (PID),
    ''' therapist (TID) and the first EEA row whose PasientID matches. All the work sits under the
    ''' birth-date check, so a patient without Fødselsdato leaves the entry empty.
    ''' </summary>
    Private Sub GenererBehandling(ByRef _row As XMLInnDataSet.OXMLGDRow, ByRef _enkeltregning As BehandlerKrav.Enkeltregning)
        'Hvis ikke kreditering så er det behandling
        Dim _behSerieData As ATDataSet.tbl_BehandlingsSerieRow = felles.ATData.tbl_BehandlingsSerie.FindByID(_row.SID)
        Dim _behData As ATDataSet.tbl_BehandlingRow = felles.ATData.tbl_Behandling.FindByID(_row.BID)
        Dim _pasData As ATDataSet.tbl_PasienterRow = felles.ATData.tbl_Pasienter.FindByID(_row.PID)
        Dim _eeaData As ATDataSet.tbl_Pasienter_EOSRow = Nothing
        Dim _tData As ATDataSet.tbl_TerapeuterRow = felles.ATData.tbl_Terapeuter.FindByID(_row.TID)
        ' Only the first matching EEA row is used. With none, _eeaData stays Nothing and the EEA
        ' block further down is skipped.
        Dim _rows() As DataRow = felles.ATData.tbl_Pasienter_EOS.Select("PasientID=" & _row.PID)
        If _rows.Length > 0 Then _eeaData = CType(_rows(0), ATDataSet.tbl_Pasienter_EOSRow)
        If Not _pasData.IsFødselsdatoNull Then
            'fortsetter med pasientdata
            Dim _bDate As Date = _pasData.Fødselsdato
            _enkeltregning.RegningNr = CStr(_behData.ID)
            ' The time of day from BehandlingsKlokke is added to BehandlingsDato. For example, a
            ' clock value of 14:30 gives the treatment date at 14:30.
            _enkeltregning.DatoTid = _behData.BehandlingsDato + _behData.BehandlingsKlokke.TimeOfDay
            ' The Specified flags follow the XmlSerializer convention: a value-type field is
            ' written only when its matching Specified property is True. That is why values such
            ' as DatoTid are paired with one.
            _enkeltregning.DatoTidSpecified = True
            If Not _behData.IsMerknadNull Then _enkeltregning.Merknad = _behData.Merknad
            If Not _behData.IsGUIDnrNull Then _enkeltregning.Guid = "{" & _behData.GUIDnr & "}"

            _enkeltregning.Behandling = New BehandlerKrav.Behandling

            'Behandlingens oppgjørsform 
            'Normalt er behandlingsform F eller E. Dette 
            'kan angi med flagg på flere koder hvis det er flere behandlingsformer 
            'For D-nummer skal det alltid angis. 
            'Ellers påføres det bare unntak, eller for barn under 16 år. 
            'Tillatte verdier: F = Frikort, B = Barn under 16 år, Y = Yrkesskade. 
            Dim s As String = ""
            'F = frikort
            If Not _behData.IsFriKortNull AndAlso _behData.FriKort <> 0 Then s = "F"

            'Y= yrkesskade
            If _behData.Yrkesskade AndAlso s <> "F" Then s = "Y"

            'B= barn under 16 år (det er ikke klokkerent men det skjer ikke så ofte)
            If Age(_bDate, _behData.BehandlingsDato) < 16 AndAlso s <> "F" Then s = "B"

            ' s holds at most one letter, and F wins over both others. B overrides Y because the
            ' age test only checks for F, so an occupational injury for a 10-year-old is sent as
            ' B. Age is measured at the treatment date. An empty s leaves KodeEgenandel unset.
            If s.Length > 0 Then
                _enkeltregning.Behandling.KodeEgenandel = New BehandlerKrav.CS With {.V = s}
            End If

            'diagnose
            If Not _behSerieData.IsDiagnoseKode1Null AndAlso _behSerieData.DiagnoseKode1.Length > 0 Then
                ' Up to three series diagnoses are appended in the order 1, 2, 3, skipping null or
                ' empty ones. Diagnose ends with zero to three items and stays Nothing when none
                ' apply.
                Dim _diagnose1 As New BehandlerKrav.CV With {.S = "2.16.578.1.12.4.1.1.7170", .V = _behSerieData.DiagnoseKode1}
                If _enkeltregning.Behandling.Diagnose Is Nothing Then
                    _enkeltregning.Behandling.Diagnose = New BehandlerKrav.CV(0) {}
                    _enkeltregning.Behandling.Diagnose(0) = _diagnose1
                Else
                    Dim _newSize As Integer = CType(_enkeltregning.Behandling.Diagnose, Array).GetLength(0)
                    ReDim Preserve _enkeltregning.Behandling.Diagnose(_newSize)
                    _enkeltregning.Behandling.Diagnose(_newSize) = _diagnose1
                End If
            End If

            If Not _behSerieData.IsDiagnoseKode2Null AndAlso _behSerieData.DiagnoseKode2.Length > 0 Then
                Dim _diagnose2 As New BehandlerKrav.CV With {.S = "2.16.578.1.12.4.1.1.7170", .V = _behSerieData.DiagnoseKode2}
                If _enkeltregning.Behandling.Diagnose Is Nothing Then
                    _enkeltregning.Behandling.Diagnose = New BehandlerKrav.CV(0) {}
                    _enkeltregning.Behandling.Diagnose(0) = _diagnose2
                Else
                    Dim _newSize As Integer = CType(_enkeltregning.Behandling.Diagnose, Array).GetLength(0)
                    ReDim Preserve _enkeltregning.Behandling.Diagnose(_newSize)
                    _enkeltregning.Behandling.Diagnose(_newSize) = _diagnose2
                End If
            End If

            If Not _behSerieData.IsDiagnoseKode3Null AndAlso _behSerieData.DiagnoseKode3.Length > 0 Then
                Dim _diagnose3 As New BehandlerKrav.CV With {.S = "2.16.578.1.12.4.1.1.7170", .V = _behSerieData.DiagnoseKode3}
                If _enkeltregning.Behandling.Diagnose Is Nothing Then
                    _enkeltregning.Behandling.Diagnose = New BehandlerKrav.CV(0) {}
                    _enkeltregning.Behandling.Diagnose(0) = _diagnose3
                Else
                    Dim _newSize As Integer = CType(_enkeltregning.Behandling.Diagnose, Array).GetLength(0)
                    ReDim Preserve _enkeltregning.Behandling.Diagnose(_newSize)
                    _enkeltregning.Behandling.Diagnose(_newSize) = _diagnose3
                End If
            End If
            'slutt diagnose

            'relatert behandler
            'Henvisende behandler er en behandler som har sendt pasienten til den behandleren 
            'som utfører behandlingen og sender verdien til Helfo. 
            'Denne er obligatorisk når det sendes diagnose som betyr at den behandleren som 
            'utfører behandlingen er den som har satt diagnosen. Fylles ikke ut ellers. 
            If Not _behSerieData.IsRelatertBehandlerNull Then
                ' The related practitioner and the referral diagnoses are sent only when the
                ' series has a related practitioner and at least one non-empty referral diagnosis.
                ' Otherwise none of them is written.
                If (Not _behSerieData.IsHDiagnoseKode2Null AndAlso _behSerieData.HDiagnoseKode2.Length > 0) _
                    Or (Not _behSerieData.IsHDiagnoseKode1Null AndAlso _behSerieData.HDiagnoseKode1.Length > 0) Then
                    'då er der henvisende diagnose 
                    If Not _behSerieData.IsRelatertBehandlerNull Then _enkeltregning.Behandling.RelatertBehandler = _behSerieData.RelatertBehandler
                    ' Referral diagnoses are appended in order 1 then 2, each only when non-empty.
                    If Not _behSerieData.IsHDiagnoseKode1Null AndAlso _behSerieData.HDiagnoseKode1.Length > 0 Then
                        Dim _henvisDiag1 As New BehandlerKrav.CV With {.S = "2.16.578.1.12.4.1.1.7170", .V = _behSerieData.HDiagnoseKode1}
                        If _enkeltregning.Behandling.HenvisningsDiagnose Is Nothing Then
                            _enkeltregning.Behandling.HenvisningsDiagnose = New BehandlerKrav.CV(0) {}
                            _enkeltregning.Behandling.HenvisningsDiagnose(0) = _henvisDiag1
                        Else
                            Dim _newSize As Integer = CType(_enkeltregning.Behandling.HenvisningsDiagnose, Array).GetLength(0)
                            ReDim Preserve _enkeltregning.Behandling.HenvisningsDiagnose(_newSize)
                            _enkeltregning.Behandling.HenvisningsDiagnose(_newSize) = _henvisDiag1
                        End If
                    End If

                    If Not _behSerieData.IsHDiagnoseKode2Null AndAlso _behSerieData.HDiagnoseKode2.Length > 0 Then
                        Dim _henvisDiag2 As New BehandlerKrav.CV With {.S = "2.16.578.1.12.4.1.1.7170", .V = _behSerieData.HDiagnoseKode2}
                        If _enkeltregning.Behandling.HenvisningsDiagnose Is Nothing Then
                            _enkeltregning.Behandling.HenvisningsDiagnose = New BehandlerKrav.CV(0) {}
                            _enkeltregning.Behandling.HenvisningsDiagnose(0) = _henvisDiag2
                        Else
                            Dim _newSize As Integer = CType(_enkeltregning.Behandling.HenvisningsDiagnose, Array).GetLength(0)
                            ReDim Preserve _enkeltregning.Behandling.HenvisningsDiagnose(_newSize)
                            _enkeltregning.Behandling.HenvisningsDiagnose(_newSize) = _henvisDiag2
                        End If
                    End If
                End If
            End If


            'Første gangs konsultasjon 
            'Behandlerens vurdering av om dette er første gangs konsultasjon eller ikke. 
            'Feltet kan utelates ellers. 
            'Tillatte verdier: J/N. 
            If Not _behSerieData.IstilsagnFraTrygdekontorNull AndAlso _behSerieData.tilsagnFraTrygdekontor = True Then
                ' Only a true flag writes TilsagnTK, always as J. A false or null value leaves the
                ' field out and never sends N.
                _enkeltregning.Behandling.TilsagnTK = New BehandlerKrav.CS With {.V = "J", .DN = "Ja"}
            End If

            'Sykdomslistepunkt 
            'Sykdomslistepunktet teknisk definerer de grenser for utvalgte sykdomsgrupper som 
            'HELFO prioriterer innen psykologisk Behandling (og andre typer Behandling) for å 
            'sikre at de som mest behøver Behandlingen får den. Listen er ikke offentlig, men finnes på 
            'HELFO sin TjenesteYting side. 
            'Makstegn: 3 
            'Foreløpig kun for psykologisk Behandling. 
            If Not _behSerieData.IsSykdomspungtNull Then
                ' The two columns are concatenated, so 2 and a give 2a. The second part is added
                ' only when the first is present.
                Dim _sykP As String = _behSerieData.Sykdomspungt
                If Not _behSerieData.IsSykdomsPKTNull Then
                    _sykP &= _behSerieData.SykdomsPKT
                End If
                _enkeltregning.Behandling.Sykdomslistepunkt = _sykP
            End If

            If Not _behSerieData.IsHenvisningsDatoNull Then
                ' Formatting to yyyy-MM-dd and parsing back drops the time of day, leaving
                ' midnight on the same date. The operation and EEA dates use the same round trip.
                _enkeltregning.Behandling.HenvisningsDato = CType(_behSerieData.HenvisningsDato.ToString("yyyy-MM-dd"), Date)
                _enkeltregning.Behandling.HenvisningsDatoSpecified = True
            End If
            ' Set for every treatment to the series ID as text, even when there is no referral
            ' date.
            _enkeltregning.Behandling.HenvisningsId = _behSerieData.ID.ToString() 'get henvisnings-id

            If Not _behSerieData.IsOperasjonsdatoNull Then
                _enkeltregning.Behandling.OperasjonsDato = CType(_behSerieData.Operasjonsdato.ToString("yyyy-MM-dd"), Date)
                _enkeltregning.Behandling.OperasjonsDatoSpecified = True
            End If
            If Not _behData.IsBehandlingNrNull Then
                _enkeltregning.Behandling.BehandlingsNr = _behData.BehandlingNr
                _enkeltregning.Behandling.BehandlingsNrSpecified = True
            End If

            'behandlerIDENT
            'legg til mulighet for å fjerne behandlerident
            If felles.OppgiBehandlerIdent Then
                ' Personnummer takes precedence and is sent as FNR. Otherwise hnr is used: as DNR
                ' when it is exactly 11 characters long, and as HPR in every other case.
                If Not _tData.IsPersonNummerNull Then
                    _enkeltregning.Behandling.Behandlerident = New BehandlerKrav.Ident With {.Id = _tData.PersonNummer, .TypeId = New BehandlerKrav.CV With {.DN = "Fødselsnummer", .V = "FNR", .S = "2.16.578.1.12.4.1.1.8116"}}
                ElseIf Not _tData.IshnrNull Then
                    _enkeltregning.Behandling.Behandlerident = New BehandlerKrav.Ident With {.Id = _tData.hnr, .TypeId = New BehandlerKrav.CV}
                    ' The length test runs on the untrimmed value, and a DNR keeps hnr exactly as
                    ' stored.
                    If Len(_tData.hnr) = 11 Then
                        'd-nummer
                        _enkeltregning.Behandling.Behandlerident.TypeId.DN = "D-nummer"
                        _enkeltregning.Behandling.Behandlerident.TypeId.V = "DNR"
                        _enkeltregning.Behandling.Behandlerident.TypeId.S = "2.16.578.1.12.4.1.1.8116"
                    Else
                        ' For HPR the value is trimmed and one leading 00 is removed, so 00123456
                        ' becomes 123456. Only the first occurrence is replaced, and the Left test
                        ' ensures that is the leading pair.
                        Dim _nr As String = Trim(_tData.hnr)
                        If Left(_nr, 2) = "00" Then _nr = Replace(_nr, "00", "", 1, 1)
                        _enkeltregning.Behandling.Behandlerident.Id = _nr
                        _enkeltregning.Behandling.Behandlerident.TypeId.DN = "HPR-nummer"
                        _enkeltregning.Behandling.Behandlerident.TypeId.V = "HPR"
                        _enkeltregning.Behandling.Behandlerident.TypeId.S = "2.16.578.1.12.4.1.1.8116"
                    End If
                End If
            End If

            'behandlerident end
            'pasientinformasjon
            'pasienten sitt navn
            _enkeltregning.Patient = New BehandlerKrav.Patient
            If Not _pasData.IsPasFornavnNull Then _enkeltregning.Patient.GivenName = _pasData.PasFornavn
            If Not _pasData.IsPasEtternavnNull Then _enkeltregning.Patient.FamilyName = _pasData.PasEtternavn
            'kjønnstype
            If Not _pasData.IsKjønnNull Then
                _enkeltregning.Patient.Sex = New BehandlerKrav.CS
                ' M maps to 1 and K to 2. Any other stored value, including an empty one, is sent
                ' as 9.
                Select Case _pasData.Kjønn
                    Case "M"
                        _enkeltregning.Patient.Sex.V = "1"
                        _enkeltregning.Patient.Sex.DN = "Mann"
                    Case "K"
                        _enkeltregning.Patient.Sex.V = "2"
                        _enkeltregning.Patient.Sex.DN = "Kvinne"
                    Case Else
                        _enkeltregning.Patient.Sex.V = "9"
                        _enkeltregning.Patient.Sex.DN = "Ikke spesifisert"
                End Select
            End If
            'Nasjonalitet 
            'Brukes kun ovenfor HELFO når pasienten IKKE er norsk statsborger og 
            'kostnadsgodkjenning søkes på grunnlag av en medisinsk begrunnelse/ nødvendighet 
            'fra TrygdeEtat (HELFO angir ellers nødvendighet på E-123-Godkjenningsadresse for 
            'den pasientgruppe hvor dette gjelder (studenter ol).  Oppgis ISO-koden for 
            'Nasjonalitet. For næræmere informasjon om koder se verdikoder og kodeverk. 
            'Hvis nasjonalitet finnes bort med Norge - 2 tegns landskode. 
            If Not _pasData.IsLandsKodeNull AndAlso _pasData.LandsKode <> "NO" Then
                ' Nationality and ArbeidstagerNorge are written only for a non-null country code
                ' other than NO. The display name for the code comes from felles.GetNasjonalitet.
                _enkeltregning.Patient.Nationality = New BehandlerKrav.CS With {.V = _pasData.LandsKode, .DN = felles.GetNasjonalitet(_pasData.LandsKode)}
                'pasienten arbeidstaker i norge skulle jo være "ikke norsk statsborger" men arbeidstager i norge..


                _enkeltregning.Patient.ArbeidstagerNorge = New BehandlerKrav.CS
                ' A null value, or anything other than exactly N, gives J.
                If _pasData.IsArbeidsTakerINorgeNull Then
                    'defaultverdi =j=ja
                    _enkeltregning.Patient.ArbeidstagerNorge.V = "J"
                    _enkeltregning.Patient.ArbeidstagerNorge.DN = "Ja"
                Else
                    If _pasData.ArbeidsTakerINorge = "N" Then
                        _enkeltregning.Patient.ArbeidstagerNorge.V = "N"
                        _enkeltregning.Patient.ArbeidstagerNorge.DN = "Nei"
                    Else
                        'defaltverdi = j=ja
                        _enkeltregning.Patient.ArbeidstagerNorge.V = "J"
                        _enkeltregning.Patient.ArbeidstagerNorge.DN = "Ja"
                    End If
                End If
            End If
            'Pasientens identifikator 
            'Inneholder identifiserende opplysninger for Pasienten som for eksempel: 
            'Personnummer 
            'Både nasjonale pasient identifikatorer og internasjonale som F.eks.: pass eller 
            'Europeisk TrygdeEtat (HELFO). 
            'Slike opplysninger påføres i enheten pasientidentifikasjon. 
            If Not _pasData.IsIdentifikatorTypeNull AndAlso Not _pasData.IsIdentifikatorNull Then
                ' An identifier is sent only when both its type and value are present. A type
                ' outside the five listed gets no display name, but its code is still copied into
                ' V.
                Dim _idPasient As New BehandlerKrav.Ident With {.Id = _pasData.Identifikator, .TypeId = New BehandlerKrav.CV}
                Select Case _pasData.IdentifikatorType
                    Case "FNR"
                        _idPasient.TypeId.DN = "Fødselsnummer"
                    Case "DNR"
                        _idPasient.TypeId.DN = "D-nunmmer"
                    Case "HNR"
                        _idPasient.TypeId.DN = "H-nummer (nødnummer)"
                    Case "PNR"
                        _idPasient.TypeId.DN = "Passnummer"
                    Case "UID"
                        _idPasient.TypeId.DN = "Utenlandsk personID"
                End Select
                _idPasient.TypeId.V = _pasData.IdentifikatorType
                _idPasient.TypeId.S = "2.16.578.1.12.4.1.1.8116"
                _enkeltregning.Patient.Ident = _idPasient
            Else
                ' The outer birth-date check has already passed, so in this branch DateOfBirth is
                ' always written.
                If Not _pasData.IsFødselsdatoNull Then
                    'Fødselsdato må oppgis for de som enda ikke har personnummer. Feltet må utelates ellers. 
                    _enkeltregning.Patient.DateOfBirth = _pasData.Fødselsdato
                    _enkeltregning.Patient.DateOfBirthSpecified = True
                End If
            End If
            'sjekk om eea og ikke personnummer..

            'pasientens eea-data
            'eea-kort
            'eea-info
            If Not _eeaData Is Nothing AndAlso Not _eeaData.IsEEACardIDNull Then
                ' EEA data is written only when a matching row exists and has a card ID. Each
                ' remaining field is copied only when it is non-null.
                _enkeltregning.Patient.EEA = New BehandlerKrav.EEA With {.EEACardId = _eeaData.EEACardID}
                If Not _eeaData.IsEEATrygdekontorNavnNull Then _enkeltregning.Patient.EEA.EEATrygdekontorNavn = _eeaData.EEATrygdekontorNavn
                If Not _eeaData.IsEEATrygdekontorNrNull Then _enkeltregning.Patient.EEA.EEATrygdekontorNr = _eeaData.EEATrygdekontorNr
                If Not _eeaData.IsEEAIdNull Then _enkeltregning.Patient.EEA.EEAId = _eeaData.EEAId
                If Not _eeaData.IsEEAgyldighetFraNull Then
                    _enkeltregning.Patient.EEA.EEAGyldighetFra = CType(_eeaData.EEAgyldighetFra.ToString("yyyy-MM-dd"), Date)
                    _enkeltregning.Patient.EEA.EEAGyldighetFraSpecified = True
                End If
                If Not _eeaData.IsEEAgyldighetTilNull Then
                    _enkeltregning.Patient.EEA.EEAGyldighet = CType(_eeaData.EEAgyldighetTil.ToString("yyyy-MM-dd"), Date)
                    _enkeltregning.Patient.EEA.EEAGyldighetSpecified = True
                End If
                If Not _eeaData.IsEOSDokNull Then
                    ' Document codes outside the five listed leave EEADok unset.
                    Select Case _eeaData.EOSDok
                        Case "E112"
                            _enkeltregning.Patient.EEA.EEADok = "EØS-blankett E112"
                        Case "E123"
                            _enkeltregning.Patient.EEA.EEADok = "EØS-blankett E123"
                        Case "PASS"
                            _enkeltregning.Patient.EEA.EEADok = "Pass"
                        Case "EHIC"
                            _enkeltregning.Patient.EEA.EEADok = "Helsetrygdkort / EØS-kort"
                        Case "HAST"
                            _enkeltregning.Patient.EEA.EEADok = "Hasteblankett"
                    End Select
                End If
            End If
            ' Both totals must be zeroed before LeggTilTakster runs. LeggTilKode only ever adds to
            ' _samletKrav, and _samletFrikort is copied only when tariffs exist, so stale values
            ' from the previous treatment would otherwise remain.
            _samletKrav = 0
            _samletFrikort = 0
            LeggTilTakster(_behData, _enkeltregning.Behandling)
            ' Refusjon gets the sum of the tariff lines, including any 3/4 G surcharge. The same
            ' amount is added to the claim-wide total.
            _enkeltregning.Behandling.SumKrav = New BehandlerKrav.BehandlingSumKrav With {.Refusjon = New BehandlerKrav.MO With {.U = "NOK", .V = _samletKrav, .VSpecified = True}}
            _totaltSamletKrav += _samletKrav

            ' EgenandelHonorar is written only for a nonzero FriKort amount.
            If _samletFrikort <> 0 Then _enkeltregning.Behandling.SumKrav.EgenandelHonorar = New BehandlerKrav.MO With {.U = "NOK", .V = _samletFrikort, .VSpecified = True}

        End If

    End Sub

    ''' <summary>
    ''' Runs only when at least one of the sixteen TakstKodeID columns is non-null. With none, no
    ''' Takst lines are added and _samletFrikort stays 0 even if FriKort is set. The slots are
    ''' processed in column order, so the Takst array follows that order.
    ''' </summary>
    Private Sub LeggTilTakster(ByRef _behData As ATDataSet.tbl_BehandlingRow, ByRef _behandling As BehandlerKrav.Behandling)
        'legg til takstvariablar...
        If Not _behData.IsNull("TakstKodeID") OrElse _
            Not _behData.IsNull("TakstKodeID1") OrElse _
            Not _behData.IsNull("TakstKodeID2") OrElse _
            Not _behData.IsNull("TakstKodeID3") OrElse _
            Not _behData.IsNull("TakstKodeID4") OrElse _
            Not _behData.IsNull("TakstKodeID5") OrElse _
            Not _behData.IsNull("TakstKodeID6") OrElse _
            Not _behData.IsNull("TakstKodeID7") OrElse _
            Not _behData.IsNull("TakstKodeID8") OrElse _
            Not _behData.IsNull("TakstKodeID9") OrElse _
            Not _behData.IsNull("TakstKodeID10") OrElse _
            Not _behData.IsNull("TakstKodeID11") OrElse _
            Not _behData.IsNull("TakstKodeID12") OrElse _
            Not _behData.IsNull("TakstKodeID13") OrElse _
            Not _behData.IsNull("TakstKodeID14") OrElse _
            Not _behData.IsNull("TakstKodeID15") Then
            ' When BTillegg_for_ubekv_arb_tid is set, LeggTilKode adds the 3/4 surcharge for every
            ' tariff line passed on below, and a closing G line is appended.
            Dim _isG As Boolean = False

            If Not _behData.IsBTillegg_for_ubekv_arb_tidNull AndAlso _behData.BTillegg_for_ubekv_arb_tid Then
                'initierer g til ubekvemt arbeidstid
                _isG = True
            End If
            Dim _kode As String
            Dim _verdi, _fullverdi As Decimal
            'Takst 1
            If Not _behData.IsNull("TakstKodeID") Then
                _kode = _behData.TakstkodeID
                _verdi = 0
                _fullverdi = 0
                ' _verdi starts as HonTakst. _fullverdi starts as ReffusjonsTakst, with Tillegg
                ' added when frikortBoo is set.
                If Not _behData.IsNull("HonTakst") Then _verdi = _behData.HonTakst
                If Not _behData.IsNull("ReffusjonsTakst") Then _fullverdi = _behData.ReffusjonsTakst
                If _behData.frikortBoo AndAlso Not _behData.IsTilleggNull Then _fullverdi += _behData.Tillegg
                ' The call passes _fullverdi as LeggTilKode's _verdi, which is shown and summed.
                ' It passes _verdi (HonTakst) as _fullRef, which only feeds the 3/4 G surcharge.
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If


            'Takst 2
            If Not _behData.IsNull("TakstKodeID1") Then
                ' Each following block repeats these steps for the next numbered columns. Both
                ' values are reset first, so a null HonTakst or ReffusjonsTakst counts as 0
                ' instead of the previous slot's amount.
                _kode = _behData.TakstkodeID1
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst1") Then _verdi = _behData.HonTakst1
                If Not _behData.IsNull("ReffusjonsTakst1") Then _fullverdi = _behData.ReffusjonsTakst1
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg1Null Then _fullverdi += _behData.Tillegg1
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst  3
            If Not _behData.IsNull("TakstKodeID2") Then
                _kode = _behData.TakstkodeID2
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst2") Then _verdi = _behData.HonTakst2
                If Not _behData.IsNull("ReffusjonsTakst2") Then _fullverdi = _behData.ReffusjonsTakst2
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg2Null Then _fullverdi += _behData.Tillegg2
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst  4
            If Not _behData.IsNull("TakstKodeID3") Then
                _kode = _behData.TakstkodeID3
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst3") Then _verdi = _behData.HonTakst3
                If Not _behData.IsNull("ReffusjonsTakst3") Then _fullverdi = _behData.ReffusjonsTakst3
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg3Null Then _fullverdi += _behData.Tillegg3
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst   5
            If Not _behData.IsNull("TakstKodeID4") Then
                _kode = _behData.TakstkodeID4
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst4") Then _verdi = _behData.HonTakst4
                If Not _behData.IsNull("ReffusjonsTakst4") Then _fullverdi = _behData.ReffusjonsTakst4
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg4Null Then _fullverdi += _behData.Tillegg4
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst  6
            If Not _behData.IsNull("TakstKodeID5") Then
                _kode = _behData.TakstkodeID5
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst5") Then _verdi = _behData.HonTakst5
                If Not _behData.IsNull("ReffusjonsTakst5") Then _fullverdi = _behData.ReffusjonsTakst5
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg5Null Then _fullverdi += _behData.Tillegg5
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst  7
            If Not _behData.IsNull("TakstKodeID6") Then
                _kode = _behData.TakstkodeID6
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst6") Then _verdi = _behData.HonTakst6
                If Not _behData.IsNull("ReffusjonsTakst6") Then _fullverdi = _behData.ReffusjonsTakst6
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg6Null Then _fullverdi += _behData.Tillegg6

                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst   8
            If Not _behData.IsNull("TakstKodeID7") Then
                _kode = _behData.TakstkodeID7
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst7") Then _verdi = _behData.HonTakst7
                If Not _behData.IsNull("ReffusjonsTakst7") Then _fullverdi = _behData.ReffusjonsTakst7
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg7Null Then _fullverdi += _behData.Tillegg7
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst  9
            If Not _behData.IsNull("TakstKodeID8") Then
                _kode = _behData.TakstkodeID8
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst8") Then _verdi = _behData.HonTakst8
                If Not _behData.IsNull("ReffusjonsTakst8") Then _fullverdi = _behData.ReffusjonsTakst8
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg8Null Then _fullverdi += _behData.Tillegg8
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst    10
            If Not _behData.IsNull("TakstKodeID9") Then
                _kode = _behData.TakstkodeID9
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst9") Then _verdi = _behData.HonTakst9
                If Not _behData.IsNull("ReffusjonsTakst9") Then _fullverdi = _behData.ReffusjonsTakst9
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg9Null Then _fullverdi += _behData.Tillegg9
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst    11
            If Not _behData.IsNull("TakstKodeID10") Then
                _kode = _behData.TakstkodeID10
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst10") Then _verdi = _behData.HonTakst10
                If Not _behData.IsNull("ReffusjonsTakst10") Then _fullverdi = _behData.ReffusjonsTakst10
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg10Null Then _fullverdi += _behData.Tillegg10
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst    12
            If Not _behData.IsNull("TakstKodeID11") Then
                _kode = _behData.TakstkodeID11
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst11") Then _verdi = _behData.HonTakst11
                If Not _behData.IsNull("ReffusjonsTakst11") Then _fullverdi = _behData.ReffusjonsTakst11
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg11Null Then _fullverdi += _behData.Tillegg11
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst    13
            If Not _behData.IsNull("TakstKodeID12") Then
                _kode = _behData.TakstkodeID12
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst12") Then _verdi = _behData.HonTakst12
                If Not _behData.IsNull("ReffusjonsTakst12") Then _fullverdi = _behData.ReffusjonsTakst12
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg12Null Then _fullverdi += _behData.Tillegg12
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst    14
            If Not _behData.IsNull("TakstKodeID13") Then
                _kode = _behData.TakstkodeID13
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst13") Then _verdi = _behData.HonTakst13
                If Not _behData.IsNull("ReffusjonsTakst13") Then _fullverdi = _behData.ReffusjonsTakst13
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg13Null Then _fullverdi += _behData.Tillegg13
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If
            'Takst    15
            If Not _behData.IsNull("TakstKodeID14") Then
                _kode = _behData.TakstkodeID14
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst14") Then _verdi = _behData.HonTakst14
                If Not _behData.IsNull("ReffusjonsTakst14") Then _fullverdi = _behData.ReffusjonsTakst14
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg14Null Then _fullverdi += _behData.Tillegg14
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If

            'Takst   16
            If Not _behData.IsNull("TakstKodeID15") Then
                _kode = _behData.TakstkodeID15
                _verdi = 0
                _fullverdi = 0
                If Not _behData.IsNull("HonTakst15") Then _verdi = _behData.HonTakst15
                If Not _behData.IsNull("ReffusjonsTakst15") Then _fullverdi = _behData.ReffusjonsTakst15
                If _behData.frikortBoo AndAlso Not _behData.IsTillegg15Null Then _fullverdi += _behData.Tillegg15
                Call LeggTilKode(_behData, _kode, _fullverdi, _behandling, _isG, _verdi)
            End If
            'Slutt genererer takstar.
            'Generer tilleggsbeløpet for g
            If _isG Then
                ' The extra G line carries zero amounts, and LeggTilKode clears the surcharge for
                ' it, so the line itself adds nothing to _samletKrav. The surcharge was already
                ' added to each earlier line.
                Call LeggTilKode(_behData, "G", 0, _behandling, _isG, 0)
            End If

            ' Copied rather than summed. GenererBehandling later emits this value as
            ' EgenandelHonorar.
            If Not _behData.IsFriKortNull Then _samletFrikort = _behData.FriKort
        End If
    End Sub

    ''' <summary>
    ''' Appends one Takst line and adds its amount to _samletKrav. _verdi is the amount shown and
    ''' summed. When _isG is set, 3/4 of _fullRef is added to the sum but not to the shown value.
    ''' For a plain code, _verdi 200 and _fullRef 300 with G give Verdi.V 200 and add 200 + 225 =
    ''' 425.
    ''' </summary>
    Private Sub LeggTilKode(ByRef _behData As ATDataSet.tbl_BehandlingRow, ByVal _kode As String, ByVal _verdi As Decimal, ByRef _behandling As BehandlerKrav.Behandling, ByVal _isG As Boolean, ByVal _fullRef As Decimal)
        ' Empty codes and the five listed constants produce no line and add nothing to the sum.
        If _kode.Length = 0 OrElse _kode = felles.T_OSLOTILLEGGTAKSTKODEKOMMUNE OrElse _
            _kode = felles.T_OFFENTLIGKOMMTAKSTKODE OrElse _
            _kode = felles.T_OFFENTLIGKOMMTAKSTKODE & "a" OrElse _
            _kode = felles.T_OFFENTLIGKOMMOVERTAKSTKODE OrElse _
            _kode = felles.T_REISETILLEGGANNENANDRETAKSTKODE Then Exit Sub

        ' This constant is renamed F22 and is then handled by the Reisetid branch below.
        If _kode = felles.T_REISETILLEGGANNENFORSTETAKSTKODE Then _kode = "F22"

        ' Codes equal to T_KVITTERINGSTAKSTKODE1 are likewise dropped: no line and no sum.
        If _kode <> felles.T_KVITTERINGSTAKSTKODE1 Then
            Dim index As Integer
            index = 0
            If _behandling.Takst Is Nothing Then
                _behandling.Takst = New BehandlerKrav.Takst(index) {}
                _behandling.Takst(index) = New BehandlerKrav.Takst
            Else
                ' The new index is one past the current upper bound, so the lines keep the order
                ' of the calls.
                index = _behandling.Takst.GetUpperBound(0) + 1
                ReDim Preserve _behandling.Takst(index)
                _behandling.Takst(index) = New BehandlerKrav.Takst
            End If

            Dim _customiseValuta As Boolean = False
            Dim _customiseValue As Decimal = 0
            _behandling.Takst(index).Kode = _kode
            ' For E50b with Reisetid above 2, Antall becomes Reisetid minus 1 and the shown value
            ' is split per unit, but the sum still adds the whole _verdi. Reisetid 4 and _verdi
            ' 300 give Antall 3, Verdi.V 100 and 300 added. A Reisetid of 2 or less, or null,
            ' keeps Antall 1 and the full value.
            If _kode = "E50b" AndAlso Not _behData.IsReisetidNull AndAlso _behData.Reisetid > 2 Then
                'dette kan bli ?tid*halvdelen av verdien for kvar time....
                Dim _antReisetid As Integer = CType(_behData.Reisetid - 1, Integer)
                _behandling.Takst(index).Antall = _antReisetid
                _customiseValue = _verdi / _antReisetid
                _customiseValuta = True
            Else
                _behandling.Takst(index).Antall = 1
            End If
            Dim _gFaktor As Boolean = _isG
            ' For F22 the amount counts once per unit of Reisetid: the extra units are added here
            ' and the last one at the end. With _verdi 100, Reisetid 3 and no G, 200 is added here
            ' and 100 later, 300 in total, with Verdi.V 100. With G and _fullRef 40, another 60 is
            ' added here and 30 later, 390 in all. A null Reisetid skips this step.
            If _kode = "F22" AndAlso Not _behData.IsReisetidNull Then
                _behandling.Takst(index).Antall = _behData.Reisetid
                Dim _tempSamlet As Decimal = (_verdi * _behData.Reisetid) - _verdi 'til 2. reisetid..
                If _gFaktor Then
                    Dim _tempFull As Decimal = (_fullRef * _behData.Reisetid) - _fullRef
                    _tempSamlet += _tempFull * (3 / 4)
                End If

                _samletKrav += _tempSamlet

            End If

            ' Here _verdi arrives as the total for the trip and is turned into a per-kilometre
            ' rate, but the sum still ends up equal to the total. Example: 50 over 10 km gives a
            ' rate of 5, with 45 added here and 5 below, 50 in all, while Verdi.V shows 5. A
            ' Kilometer of zero skips this step, so the line keeps Antall 1 and the whole amount.
            If _kode = felles.T_REISEPRKMTAKSTKODE AndAlso _behData.Kilometer <> 0 Then
                _behandling.Takst(index).Antall = _behData.Kilometer
                _verdi = _verdi / _behData.Kilometer

                Dim _tempSamlet As Decimal = (_verdi * _behData.Kilometer) - _verdi 'til 2. kilometer..
                ' With G, the honorar base is split the same way, so the surcharge over all
                ' kilometres still totals 3/4 of the whole _fullRef. For 40 over 10 km, 27 is
                ' added here and 3 below, 30 in all.
                If _gFaktor Then
                    _fullRef = _fullRef / _behData.Kilometer
                    Dim _tempFull As Decimal = (_fullRef * _behData.Kilometer) - _fullRef
                    _tempSamlet += _tempFull * (3 / 4)
                End If
                _samletKrav += _tempSamlet
            End If

            ' The G line itself takes no surcharge.
            If _kode = "G" Then _gFaktor = False
            _behandling.Takst(index).Verdi = New BehandlerKrav.MO With {.U = "NOK"}
            ' Only the E50b split shows a per-unit value from _customiseValue. The per-kilometre
            ' case shows the already divided _verdi, and every other case shows the value as
            ' passed in.
            If _customiseValuta Then
                _behandling.Takst(index).Verdi.V = _customiseValue
            Else
                _behandling.Takst(index).Verdi.V = _verdi
            End If
            _behandling.Takst(index).Verdi.VSpecified = True
            ' The surcharge is added after Verdi.V has been set, so it raises the sum but never
            ' the shown line value.
            If _gFaktor Then
                _verdi += (_fullRef * (3 / 4))
            End If
            _samletKrav += _verdi

        End If
    End Sub

    ''' <summary>
    ''' Returns whole years from _birthDate to _compareToDate, minus one when the anniversary has
    ''' not yet come in the compare year. And binds tighter than Or, so the test reads: an earlier
    ''' month, or the same month with an earlier day. Someone born on the 20th, compared on the 19th
    ''' of that month in their 16th-birthday year, gets 15.
    ''' </summary>
    Private Function Age(ByVal _birthDate As DateTime, ByVal _compareToDate As DateTime) As Integer
        Dim years As Integer = _compareToDate.Year - _birthDate.Year
        If _compareToDate.Month < _birthDate.Month Or _
            _compareToDate.Month = _birthDate.Month And _
            _compareToDate.Day < _birthDate.Day Then
            years -= 1
        End If
        Age = years
    End Function

End Class
End Namespace
