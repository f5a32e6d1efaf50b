' Loads one epikrise or quick report (hurtigrapport) and its related therapist, referrer, patient,
' journal and measure rows into one shared dataset, then builds a message header from that data.
' The usual order is FillEpikriseData or FillHurtigrapportData first, then KlargjorHode, which
' reads tbl_Terapeuter and tbl_Leger from the same dataset. Callers then read the results through
' the MsgHead and EpikriseDSet properties. Both the dataset and the header are single module-level
' instances, so each fill or header build replaces what the previous call left. File path settings
' are forwarded to BehKrav.Felles, so both modules share one set of values.
Imports System.Xml
Imports System.IO

Namespace Epikrise
Module Felles

    ''' <summary>
    ''' Written by KlargjorHode through its backing field _ReturnerHodeGUID, and copied into
    ''' MsgInfo.MsgId. It reads as an empty Guid until the header has been built once.
    ''' </summary>
    Friend ReadOnly Property ReturnerHodeGUID As Guid

    Friend Property HodeMeldingsType As String = "DFOM"


    ''' <summary>
    ''' Shared by every method here and exposed unchanged by EpikriseDSet. Each Fill method clears
    ''' it first, so it holds data for at most one record at a time.
    ''' </summary>
    Private ReadOnly _EpikriseDSet As New EpikriseDS
    ''' <summary>
    ''' One header object reused across calls. KlargjorHode replaces MsgInfo on every call, but
    ''' Items is set only in its inner branch.
    ''' </summary>
    Private ReadOnly _MsgHead As New MsgHead.MsgHead
    Friend Property MottakerNavn As String = "HELFO"

    ''' <summary>
    ''' Passes straight through to BehKrav.Felles, so a value set here is also what that module
    ''' sees, and the reverse. The three properties below work the same way.
    ''' </summary>
    Friend Property DataBaseFil As String
        Get
            Return BehKrav.Felles.DataBaseFil
        End Get
        Set(value As String)
            BehKrav.Felles.DataBaseFil = value
        End Set
    End Property

    Friend Property SystemFil As String
        Get
            Return BehKrav.Felles.SystemFil
        End Get
        Set(value As String)
            BehKrav.Felles.SystemFil = value
        End Set
    End Property

    Friend Property PostFil As String
        Get
            Return BehKrav.Felles.PostFil
        End Get
        Set(value As String)
            BehKrav.Felles.PostFil = value
        End Set
    End Property

    Friend Property RegningFil As String
        Get
            Return BehKrav.Felles.RegningFil
        End Get
        Set(value As String)
            BehKrav.Felles.RegningFil = value
        End Set
    End Property

    ''' <summary>
    ''' Each read creates a new adapter and runs a lookup keyed by the country code. It returns the
    ''' Land column of the first row, or "" when no row matches or Land is null.
    ''' </summary>
    Friend ReadOnly Property GetNasjonalitet(_landsKode As String) As String
        Get
            Dim _Table As New PostKDataSet.tbl_LandskoderDataTable
            Dim _QueriesLandsKoder As New PostKDataSetTableAdapters.tbl_LandskoderTableAdapter()
            _QueriesLandsKoder.Fill(_Table, _landsKode)

            If _Table.Rows.Count > 0 Then
                Dim _Row As PostKDataSet.tbl_LandskoderRow = _Table.Rows(0)
                If Not _Row.IsLandNull Then
                    GetNasjonalitet = _Row.Land
                Else
                    GetNasjonalitet = ""
                End If
            Else
                GetNasjonalitet = ""
            End If
        End Get
    End Property

    'Fills Epikrise DataTables;
    Friend Function FillEpikriseData(_epikriseID As Integer) As Boolean
        ' Stays False unless the epikrise row is found. Exceptions from the adapters pass through
        ' to the caller after the Finally block runs.
        FillEpikriseData = False


        ' The whole dataset is emptied here, so the epikrise adapter can safely append with
        ' ClearBeforeFill = False.
        _EpikriseDSet.Clear()

        Dim _QueriesEpikrise As New EpikriseDSTableAdapters.tbl_EpikriseTableAdapter With {
            .ClearBeforeFill = False
        }

        ' Opening the connection here keeps it open across the Fill and the possible Update below.
        ' The Finally block closes it whether or not a row was found.
        _QueriesEpikrise.Connection.Open()

        Try
        If _QueriesEpikrise.Fill(_EpikriseDSet.tbl_Epikrise, _epikriseID) > 0 Then
        Dim _dRowsEpikrise As EpikriseDS.tbl_EpikriseRow = _EpikriseDSet.tbl_Epikrise.Rows(0)


        ' Terapeuter
        If Not _dRowsEpikrise.IsTerapeutIDNull Then

            ' Terapeuten som har skrevet Epikrisen
            ' tbl_Terapeuter
            Dim _terapeutID As Integer = _dRowsEpikrise.TerapeutID
            Dim _QueriesTerapeuter As New EpikriseDSTableAdapters.tbl_TerapeuterTableAdapter()
            _QueriesTerapeuter.Fill(_EpikriseDSet.tbl_Terapeuter, _terapeutID)
        End If



        ' ActivityId
        If _dRowsEpikrise.IsMsgIdNull OrElse _dRowsEpikrise.MsgId.Length = 0 Then
            ' A missing or empty MsgId gets a new GUID. It is written back at once, so later loads
            ' of the same epikrise reuse this id instead of generating another.
            _dRowsEpikrise.MsgId = Guid.NewGuid().ToString
            _QueriesEpikrise.Update(_dRowsEpikrise)
        End If


        ' Epikriser som er behandlet i serien
        ' tbl_BehandlingsSerie
        ' tbl_Leger
        Dim _QueriesBehandlingsSerie As New EpikriseDSTableAdapters.tbl_BehandlingsSerieTableAdapter
        _QueriesBehandlingsSerie.Fill(_EpikriseDSet.tbl_BehandlingsSerie, _epikriseID)

        If _EpikriseDSet.tbl_BehandlingsSerie.Rows.Count > 0 Then
            Dim _dRowBeh As EpikriseDS.tbl_BehandlingsSerieRow = _EpikriseDSet.tbl_BehandlingsSerie.Rows(0)
            Dim _QueriesLeger As New EpikriseDSTableAdapters.tbl_LegerTableAdapter With {
                .ClearBeforeFill = False
            }

            ' Cleared once and then appended to, because the adapter does not clear before
            ' filling. When both referrer ids are set, tbl_Leger ends up with two rows, and
            ' KlargjorHode uses only the first.
            _EpikriseDSet.tbl_Leger.Clear()
            If Not _dRowBeh.IsHenvistFraID1Null Then
                _QueriesLeger.Fill(_EpikriseDSet.tbl_Leger, _dRowBeh.HenvistFraID1)
            End If
            If Not _dRowBeh.IsHenvistFraID2Null Then
                _QueriesLeger.Fill(_EpikriseDSet.tbl_Leger, _dRowBeh.HenvistFraID2)
            End If
        End If


        ' Pasient
        If _EpikriseDSet.tbl_BehandlingsSerie.Rows.Count > 0 Then
            ' The patient is found through the treatment series row, not through the epikrise row.
            ' Without a series row, tbl_Pasienter stays empty.
            Dim _dRowBeh As EpikriseDS.tbl_BehandlingsSerieRow = _EpikriseDSet.tbl_BehandlingsSerie.Rows(0)
            If Not _dRowBeh.IsPasientRegisterIDNull Then
                Dim _QueriesPasienter As New EpikriseDSTableAdapters.tbl_PasienterTableAdapter()
                _QueriesPasienter.Fill(_EpikriseDSet.tbl_Pasienter, _dRowBeh.PasientRegisterID)
            End If
        End If


        ' Anamneser og sykehistorie
        If Not _dRowsEpikrise.IsAnamneseIDNull Then
            Dim _QueriesPasientAnamneseJournal As New EpikriseDSTableAdapters.tbl_Pasienter_AnamneseJournalTableAdapter
            _QueriesPasientAnamneseJournal.Fill(_EpikriseDSet.tbl_Pasienter_AnamneseJournal, _dRowsEpikrise.AnamneseID)
        End If

        If Not _dRowsEpikrise.IsSykehistorieIDNull Then
            Dim _QueriesPasientSykehistorieJournal As New EpikriseDSTableAdapters.tbl_Pasienter_SykehistorieJournalTableAdapter
            _QueriesPasientSykehistorieJournal.Fill(_EpikriseDSet.tbl_Pasienter_SykehistorieJournal, _dRowsEpikrise.SykehistorieID)
        End If



        ' ICPC / Tiltaksplan / Prosedyrer og Tiltak
        Dim _QueriesTiltak As New EpikriseDSTableAdapters.tbl_TiltakTableAdapter()
        ' This fill passes no key, unlike the plan fill below, which is limited to this epikrise's
        ' id.
        _QueriesTiltak.Fill(_EpikriseDSet.tbl_Tiltak)


        Dim _QueriesTiltaksPlan As New EpikriseDSTableAdapters.tbl_Epikrise_TiltaksplanTableAdapter()
        _QueriesTiltaksPlan.Fill(_EpikriseDSet.tbl_Epikrise_Tiltaksplan, _epikriseID)


        ' True means the epikrise row existed. Related tables may still be empty when their ids
        ' were null.
        FillEpikriseData = True
        End If

        Finally
        _QueriesEpikrise.Connection.Close()
        End Try

    End Function

    'Fills Hurtigrapport DataTables;
    Friend Function FillHurtigrapportData(_hurtigrapportID As Integer) As Boolean


        ' Same flow as FillEpikriseData, but it loads tbl_Hurtigrapport and skips the anamnesis
        ' and history journals. The report id is also used as the key for the series and plan
        ' fills.
        FillHurtigrapportData = False


        _EpikriseDSet.Clear()

        ' ClearBeforeFill is True here. The dataset was already cleared on the line above, so both
        ' settings leave only this report's row.
        Dim _QueriesEpikrise As New EpikriseDSTableAdapters.tbl_HurtigrapportTableAdapter With {
            .ClearBeforeFill = True
        }

        _QueriesEpikrise.Connection.Open()

        Try
        If _QueriesEpikrise.Fill(_EpikriseDSet.tbl_Hurtigrapport, _hurtigrapportID) > 0 Then

            Dim _dRowsEpikrise As EpikriseDS.tbl_HurtigrapportRow = _EpikriseDSet.tbl_Hurtigrapport.Rows(0)


            ' Terapeuter
            If Not _dRowsEpikrise.IsTerapeutIDNull Then

                ' Terapeuten som har skrevet Epikrisen
                ' tbl_Terapeuter
                Dim _terapeutID As Integer = _dRowsEpikrise.TerapeutID
                Dim _QueriesTerapeuter As New EpikriseDSTableAdapters.tbl_TerapeuterTableAdapter()
                _QueriesTerapeuter.Fill(_EpikriseDSet.tbl_Terapeuter, _terapeutID)
            End If

            ' ActivityId
            If _dRowsEpikrise.IsMsgIdNull OrElse _dRowsEpikrise.MsgId.Length = 0 Then
                _dRowsEpikrise.MsgId = Guid.NewGuid().ToString
                ' Writes the new MsgId back through the still-open connection, so repeated loads
                ' of the same report keep one id.
                _QueriesEpikrise.Update(_dRowsEpikrise)
            End If


            ' Epikriser som er behandlet i serien
            ' tbl_BehandlingsSerie
            ' tbl_Leger
            Dim _QueriesBehandlingsSerie As New EpikriseDSTableAdapters.tbl_BehandlingsSerieTableAdapter()
            ' The series, and through it the referrers and patient, are looked up with the quick
            ' report id.
            _QueriesBehandlingsSerie.Fill(_EpikriseDSet.tbl_BehandlingsSerie, _hurtigrapportID)

            If _EpikriseDSet.tbl_BehandlingsSerie.Rows.Count > 0 Then
                Dim _dRowBeh As EpikriseDS.tbl_BehandlingsSerieRow = _EpikriseDSet.tbl_BehandlingsSerie.Rows(0)
                Dim _QueriesLeger As New EpikriseDSTableAdapters.tbl_LegerTableAdapter With {
                    .ClearBeforeFill = False
                }

                _EpikriseDSet.tbl_Leger.Clear()
                If Not _dRowBeh.IsHenvistFraID1Null Then
                    _QueriesLeger.Fill(_EpikriseDSet.tbl_Leger, _dRowBeh.HenvistFraID1)
                End If
                If Not _dRowBeh.IsHenvistFraID2Null Then
                    _QueriesLeger.Fill(_EpikriseDSet.tbl_Leger, _dRowBeh.HenvistFraID2)
                End If
            End If

            ' Pasient
            If _EpikriseDSet.tbl_BehandlingsSerie.Rows.Count > 0 Then
                Dim _dRowBeh As EpikriseDS.tbl_BehandlingsSerieRow = _EpikriseDSet.tbl_BehandlingsSerie.Rows(0)
                If Not _dRowBeh.IsPasientRegisterIDNull Then
                    Dim _QueriesPasienter As New EpikriseDSTableAdapters.tbl_PasienterTableAdapter()
                    _QueriesPasienter.Fill(_EpikriseDSet.tbl_Pasienter, _dRowBeh.PasientRegisterID)
                End If
            End If

            ' ICPC / Tiltaksplan / Prosedyrer og Tiltak
            Dim _QueriesTiltak As New EpikriseDSTableAdapters.tbl_TiltakTableAdapter()
            _QueriesTiltak.Fill(_EpikriseDSet.tbl_Tiltak)


            Dim _QueriesTiltaksPlan As New EpikriseDSTableAdapters.tbl_Epikrise_TiltaksplanTableAdapter()
            _QueriesTiltaksPlan.Fill(_EpikriseDSet.tbl_Epikrise_Tiltaksplan, _hurtigrapportID)


            FillHurtigrapportData = True
        End If

        Finally
        ' Runs even when Fill or Update throws, so the explicitly opened connection never stays
        ' open.
        _QueriesEpikrise.Connection.Close()
        End Try

    End Function



    ''' <summary>
    ''' Builds a fresh MsgInfo from whatever the last Fill call left in the shared dataset. If no
    ''' fill ran, or the fill found no therapist, only the empty sender and the GUIDs are set.
    ''' </summary>
    Friend Sub KlargjorHode()

        _MsgHead.MsgInfo = New MsgHead.MsgInfo With {
            .Type = New MsgHead.CS With {
                .V = "EPIKRISE",
                .DN = "Epikrise"
            },
            .MIGversion = "v1.2 2006-05-24",
            .GenDate = CDate(DateTime.UtcNow.ToString())
        }
        _ReturnerHodeGUID = Guid.NewGuid()
        _MsgHead.MsgInfo.MsgId = ReturnerHodeGUID.ToString()


        _MsgHead.MsgInfo.Sender = New MsgHead.Sender With {
            .Organisation = New MsgHead.Organisation
        }
        _MsgHead.MsgInfo.Sender.Organisation.Ident = New MsgHead.Ident(0) {}
        _MsgHead.MsgInfo.Sender.Organisation.Ident(0) = New MsgHead.Ident With {
            .TypeId = New MsgHead.CV
        }


        ' Sender fields start empty, so the header always has a sender with one Ident even when no
        ' therapist row is loaded.
        _MsgHead.MsgInfo.Sender.Organisation.OrganisationName = ""
        _MsgHead.MsgInfo.Sender.Organisation.Ident(0).Id = ""
        _MsgHead.MsgInfo.Sender.Organisation.Ident(0).TypeId.V = ""
        _MsgHead.MsgInfo.Sender.Organisation.Ident(0).TypeId.S = ""

        ' =====================================================================================
        ' DataSet
        ' =====================================================================================
        Dim _Oppgjørsvalg As Boolean = True

        ' Sender, receiver and document details are filled only when exactly one therapist row is
        ' loaded. Zero rows or several rows leave the empty sender in place.
        If _EpikriseDSet.tbl_Terapeuter.Count = 1 Then

            Dim _dRowsetTerapeuter As EpikriseDS.tbl_TerapeuterRow = _EpikriseDSet.tbl_Terapeuter(0)


            If _dRowsetTerapeuter IsNot Nothing Then

                ' A null Oppgjørsvalg keeps the default of True, which selects the personal
                ' branch: name and national id number.
                If Not _dRowsetTerapeuter.IsOppgjørsvalgNull Then _Oppgjørsvalg = _dRowsetTerapeuter.Oppgjørsvalg

                If _Oppgjørsvalg Then
                    _MsgHead.MsgInfo.Sender.Organisation.OrganisationName = If(_dRowsetTerapeuter.IsNavnNull, "", _dRowsetTerapeuter.Navn)

                    If Not _dRowsetTerapeuter.IsPersonNummerNull Then
                        With _MsgHead.MsgInfo.Sender.Organisation.Ident(0)
                            .Id = _dRowsetTerapeuter.PersonNummer.Replace(" ", "")
                            .TypeId.V = "FNR"
                            .TypeId.DN = "Fødselsnummer"
                            .TypeId.S = "2.16.578.1.12.4.1.1.8116"
                        End With
                    End If
                Else
                    ' The company branch uses Firmanavn and OrgNr instead. OrgNr is cleaned of
                    ' spaces and of the suffix in any case, so "987 654 321 mva" becomes
                    ' "987654321".
                    _MsgHead.MsgInfo.Sender.Organisation.OrganisationName = If(_dRowsetTerapeuter.IsFirmanavnNull, "", _dRowsetTerapeuter.Firmanavn)
                    If Not _dRowsetTerapeuter.IsOrgNrNull Then
                        With _MsgHead.MsgInfo.Sender.Organisation.Ident(0)
                            .Id = _dRowsetTerapeuter.OrgNr.Replace(" ", "").ToUpper().Replace("MVA", "")
                            .TypeId.V = "ENH"
                            .TypeId.DN = "Organisasjonsnummeret i Enhetsregister"
                            .TypeId.S = "2.16.578.1.12.4.1.1.9051"
                        End With
                    End If


                End If

                '<!-- Mottaker -->
                If _EpikriseDSet.tbl_Leger.Count > 0 Then

                    Dim _dRowsetLeger As EpikriseDS.tbl_LegerRow = _EpikriseDSet.tbl_Leger.Rows(0)

                    Dim _identCount As Integer = 0
                    ' A new Receiver is created only when a referrer row exists. Without one, the
                    ' new MsgInfo simply has no receiver.
                    _MsgHead.MsgInfo.Receiver = New MsgHead.Receiver With {
                        .Organisation = New MsgHead.Organisation
                    }
                    _MsgHead.MsgInfo.Receiver.Organisation.Ident = New MsgHead.Ident(0) {}
                    _MsgHead.MsgInfo.Receiver.Organisation.Ident(0) = New MsgHead.Ident With {
                        .TypeId = New MsgHead.CV
                    }

                    If Not _dRowsetLeger.IsNavnNull Then
                        _MsgHead.MsgInfo.Receiver.Organisation.OrganisationName = _dRowsetLeger.Navn
                    End If
                    If Not _dRowsetLeger.IsherNull Then
                        _MsgHead.MsgInfo.Receiver.Organisation.Ident(0).Id = _dRowsetLeger.her
                        _MsgHead.MsgInfo.Receiver.Organisation.Ident(0).TypeId.V = "HER"
                        _MsgHead.MsgInfo.Receiver.Organisation.Ident(0).TypeId.DN = "HER-Id"

                        ' _identCount records whether slot 0 is already taken, so the HPR number
                        ' goes either after the HER id or into slot 0.
                        _identCount += 1
                    End If
                    If Not _dRowsetLeger.IsHnrNull Then
                        If _identCount > 0 Then
                            ' Grows the array by one while keeping the HER entry. With both ids
                            ' set the result is Ident(0) = HER and Ident(1) = HPR; with only Hnr
                            ' set, the HPR entry sits in Ident(0).
                            ReDim Preserve _MsgHead.MsgInfo.Receiver.Organisation.Ident(_identCount)
                            _MsgHead.MsgInfo.Receiver.Organisation.Ident(_identCount) = New MsgHead.Ident
                            _MsgHead.MsgInfo.Receiver.Organisation.Ident(_identCount).TypeId = New MsgHead.CV
                        End If
                        _MsgHead.MsgInfo.Receiver.Organisation.Ident(_identCount).Id = _dRowsetLeger.Hnr
                        _MsgHead.MsgInfo.Receiver.Organisation.Ident(_identCount).TypeId.V = "HPR"
                        _MsgHead.MsgInfo.Receiver.Organisation.Ident(_identCount).TypeId.DN = "HPR-nummer"
                    End If


                End If

                '<!-- Dokumentments dataformat -->
                Dim _dokumentInnHold As New MsgHead.Document With {
                    .RefDoc = New MsgHead.RefDoc With {
                        .MsgType = New MsgHead.CS With {
                            .V = "XML"
                        },
                        .Id = Guid.NewGuid().ToString(),
                        .MimeType = "text/xml"
                    }
                }


                '<!-- Selve dokumentet, som kan være en hvilken som helst XML -->
                Dim _dokumentContent As New MsgHead.RefDocContent
                ' The content object stays empty here; the XML document itself is attached to it
                ' by other code.
                _dokumentInnHold.RefDoc.Content = _dokumentContent
                ' Replaces any previous Items with a single element holding this document
                ' reference.
                _MsgHead.Items = New Object(0) {}
                _MsgHead.Items(0) = _dokumentInnHold


            End If

        End If

    End Sub

    Friend ReadOnly Property MsgHead As MsgHead.MsgHead
        Get
            Return _MsgHead
        End Get
    End Property

    Friend ReadOnly Property EpikriseDSet As EpikriseDS
        Get
            Return _EpikriseDSet
        End Get
    End Property


    ''' <summary>
    ''' Returns False only when the setting KopierEllerKobleAn exists and its Verdi is exactly "1".
    ''' A missing setting, a null value or any other value, such as "0", returns True.
    ''' </summary>
    Friend Function ErAnamneseKoblet() As Boolean

        Dim _retVal As Boolean = True

        Dim _dTblEpiV As New EpikriseDSTableAdapters.tbl_InstillingerTableAdapter
        Dim _sInstilling As String = "KopierEllerKobleAn"

        Const _sKoblet As String = "1"

        ' Filling into the shared dataset means this setting row also sits in tbl_Instillinger
        ' until the next Clear.
        If _dTblEpiV.Fill(_EpikriseDSet.tbl_Instillinger, _sInstilling) > 0 Then
            Dim _Row As EpikriseDS.tbl_InstillingerRow = _EpikriseDSet.tbl_Instillinger.Rows(0)


            If Not _Row.IsVerdiNull AndAlso _Row.Verdi = _sKoblet Then
                _retVal = False
            End If

        End If
        Return _retVal
    End Function


    ''' <summary>
    ''' ToTable with distinct = True keeps one column and removes duplicate values. A column holding
    ''' A, B, A gives a new table with rows A and B, while the source table is left unchanged.
    ''' </summary>
    Friend Function GrupperBy(_sGroupByColumn As String, _dSourceTable As Data.DataTable) As Data.DataTable

        '// Create the view passing in the table as parameter
        Dim dvSubSet As New DataView(_dSourceTable)

        '// Call ToTable on the DataView
        Return dvSubSet.ToTable(True, _sGroupByColumn)

    End Function

    Friend Function GetXMLFromXMLDoc(xmlDoc As XmlDocument) As String

        ' GetTempFileName creates an empty file with a unique name. That file is deleted next, so
        ' Save writes a new file under the same name.
        Dim sXMLFileName As String = My.Computer.FileSystem.GetTempFileName()

        'delete output file if exist
        File.Delete(sXMLFileName)

        'Save xml
        xmlDoc.Save(sXMLFileName)

        ' The text is read back exactly as Save wrote it, including any XML declaration. The
        ' temporary file is deleted before the text is returned.
        Dim sXml As String = File.ReadAllText(sXMLFileName)

        'delete output file 
        File.Delete(sXMLFileName)

        Return sXml

    End Function

End Module
End Namespace
