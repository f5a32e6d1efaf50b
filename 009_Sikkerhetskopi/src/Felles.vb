' Shared backup settings and helpers. hentKonfigurasjon fills a tpeKonfigurasjon either from the
' selected USB settings row or from Backup.ini under Programbane. LagreKonfigurasjon appends a
' history row for a finished backup or restore. hentInnDatafil finds the main database through the
' settings database of an existing installation. SlaaSammedBaneOgFil and HentFilListe give the
' path joining and the fixed file set that the restore code uses on disk and inside the archive.
Imports System.IO
Imports Sikkerhetskopi.Variabler

Module Felles
    ''' <summary>
    ''' Passed ByRef so the loaders fill fields in place; Programbane must already be set before
    ''' hentKonfigurasjon when the ini branch is used, and ErGjenopprettet picks the history action
    ''' in LagreKonfigurasjon.
    ''' </summary>
    Friend Structure tpeKonfigurasjon
        Friend Programbane As String
        Friend DataFil As String
        Friend SikkerhetskopiBane As String
        Friend SikkerhetskopiBaneTotal As String
        ''' <summary>
        ''' Holds the directory that contains SIKKERHETSKOPIFIL, not the archive itself; restore
        ''' joins the two with SlaaSammedBaneOgFil.
        ''' </summary>
        Friend GjennopprettingsFil As String
        Friend DatoBane As Boolean
        Friend NyUnikBane As Boolean
        Friend VisGjenoppretting As Boolean
        Friend ErGjenopprettet As Boolean
    End Structure

    ''' <summary>
    ''' File name of the archive inside the restore directory, checked for and read by
    ''' GjenopprettData.
    ''' </summary>
    Friend SIKKERHETSKOPIFIL As String = "atback.sik"
    ''' <summary>
    ''' Nothing sends hentKonfigurasjon to the ini branch even when USB settings are switched on.
    ''' </summary>
    Friend USBINSTILLING As Data.InstillingerDS.PinneInstillingerRow = Nothing

    'Render ut konfigurasjonsinformasjon fra programmet sin konfigurasjonsfil
    Friend Sub hentKonfigurasjon(ByRef _tpeKonfigurasjon As tpeKonfigurasjon)
        Dim strIniFil As String = ""
        Dim strSikkerhetskopiBane As String = ""
        Dim strGjennopprettingsBane As String = ""
        Dim strLagDatoBane As String = ""

        If USBInstillinger.BrukUSBInstillinger AndAlso USBINSTILLING IsNot Nothing Then

            'Vi skal lese alt fra USB instillinger
            _tpeKonfigurasjon.Programbane = USBINSTILLING.AlraVioKatalog
            ' For example, ArbeidsStasjon "E:", Backuplokasjon "\Kopi" and Beskrivelse " Mandag "
            ' give "E:\Kopi\Mandag"; a blank description adds no trailing segment.
            strSikkerhetskopiBane = USBInstillinger.ArbeidsStasjon & _
                                            USBINSTILLING.Backuplokasjon & _
                                            IIf(USBINSTILLING.Beskrivelse.Trim.Length > 0, "\" & USBINSTILLING.Beskrivelse.Trim(), "")
            strGjennopprettingsBane = USBInstillinger.ValgtGjenopprettingsFil
            strLagDatoBane = USBINSTILLING.Datobane.ToString()
            _tpeKonfigurasjon.VisGjenoppretting = USBInstillinger.VisGjenoppretting
        Else

            'Hent definert filnavn på konfigurasjonsfil
            strIniFil = _tpeKonfigurasjon.Programbane & "\Backup.ini"

            'Hent ut plassering av sikkerhetskopi
            strSikkerhetskopiBane = hentInstilling(strIniFil, "SikkerhetskopiBane")

            'Hent ut plassering av sikkerhetskopisett for gjenoppretting
            strGjennopprettingsBane = hentInstilling(strIniFil, "GjenopprettingsBane")

            'Hent ut om datotid skal inngå i katalogstruktur
            strLagDatoBane = hentInstilling(strIniFil, "LagDatoBane")

            'Tilgang på gjenoppretting kommer fra kommandolinje
            If strSikkerhetskopiBane = "" Then
                ' Missing ini values fall back to Programbane\Backup for both paths and to True
                ' for date folders.
                strSikkerhetskopiBane = _tpeKonfigurasjon.Programbane & "\Backup"
            End If

            If strGjennopprettingsBane = "" Then
                strGjennopprettingsBane = _tpeKonfigurasjon.Programbane & "\Backup"
            End If

            If strLagDatoBane = "" Then
                strLagDatoBane = "True"
            End If

            ' In the ini branch, restore access is taken from the command line rather than from
            ' the file.
            _tpeKonfigurasjon.VisGjenoppretting = CommandLineArguments.ErGjenoppretting
        End If

        _tpeKonfigurasjon.SikkerhetskopiBane = strSikkerhetskopiBane
        _tpeKonfigurasjon.GjennopprettingsFil = strGjennopprettingsBane
        ' CBool accepts "True", "False" or a number; any other text throws InvalidCastException
        ' out of this method.
        _tpeKonfigurasjon.DatoBane = CBool(strLagDatoBane)
    End Sub

    Friend Sub LagreKonfigurasjon(ByRef _tpeKonfigurasjon As tpeKonfigurasjon)
        Dim strBeskrivelse As String = My.Settings.SikkerhetskopiNavn
        Dim strHandling As String = "Gjenopprettet"
        ' Replace removes every occurrence of the workstation part from the location stored in the
        ' history.
        Dim strLokasjon As String = Replace(_tpeKonfigurasjon.GjennopprettingsFil, USBInstillinger.ArbeidsStasjon, "")

        If Not _tpeKonfigurasjon.ErGjenopprettet Then
            strHandling = "Sikkerhetskopiert"
            strLokasjon = Replace(_tpeKonfigurasjon.SikkerhetskopiBaneTotal, USBInstillinger.ArbeidsStasjon, "")
        End If
        ' The row is created from tabell after LastInstillinger and is stored by
        ' LagreInstillinger, so the row work must stay between these two calls.
        USBInstillinger.LastInstillinger()

        Dim dr As Data.InstillingerDS.PinneHistorikkRow
        dr = USBInstillinger.tabell.PinneHistorikk.NewPinneHistorikkRow()
        dr.Dato = Now
        dr.Maskinnavn = Maskin.Navn
        dr.AlraVioKatalog = _tpeKonfigurasjon.Programbane
        dr.Beskrivelse = strBeskrivelse
        dr.Handling = strHandling
        dr.Lokasjon = strLokasjon
        USBInstillinger.tabell.PinneHistorikk.AddPinneHistorikkRow(dr)
        USBInstillinger.LagreInstillinger()
    End Sub

    'Hent databasefilens plassering fra en eksisterende AlraVio terapeut-installasjon
    Friend Function hentInnDatafil(ByVal strGjeldendeKatalog As String) As String
        ' Every failure path shows a message box and returns an empty string, so callers test for
        ' empty instead of catching.
        Dim strDBInstillingsFil As String = strGjeldendeKatalog & "\AlraVio Terapeut_Instillinger.mdb"
        Dim strDatafilSti As String = ""
        Dim strConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                "Data Source=" & strDBInstillingsFil & _
                                                ";User Id=admin;Password=;"

        'Filssjekk av instillingsfil
        If File.Exists(strDBInstillingsFil) = False Then
            MsgBox("Finner ikke en viktig fil (" & strDBInstillingsFil & "). Kan ikke fortsette. Prøv å starte AlraVio Terapeut først. Avslutt og start opp dette programmet igjen.", MsgBoxStyle.Critical, "Feil")
            Return ""
        End If

        'Åpne databasen med instillinger
        Dim oleCmd As OleDb.OleDbCommand
        Dim oleConn As New OleDb.OleDbConnection(strConnectionString)
        oleCmd = New OleDb.OleDbCommand("select DataFilSti from tbl_DataBaseFil", oleConn)
        Dim oleDR As OleDb.OleDbDataReader = Nothing
        ' The connection string variable is reused to hold the path read from the table; clearing
        ' it first lets an empty value mean that nothing was read.
        strConnectionString = ""

        Try
            oleConn.Open()
            oleDR = oleCmd.ExecuteReader
            ' If the table has several rows, the last one wins.
            While oleDR.Read
                strConnectionString = oleDR.GetString(0).ToString
            End While
        Catch ex As Exception
            ' A query error is only shown; the path is then still empty and triggers the not-found
            ' message below.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Feil")
        Finally
            If oleDR IsNot Nothing Then
                oleDR.Close()
            End If
            oleConn.Close()
        End Try

        'Plassering av databasefil er ikke funnet
        If Not strConnectionString = "" Then
            'ok
        Else
            MsgBox("Kan ikke finne plassering av databasefil. Prøv å starte AlraVio Terapeut først. Avslutt og start opp dette programmet igjen.", MsgBoxStyle.Critical, "Kan ikke finne databasefil")
            Return ""
        End If

        ' Dir returns an empty string when no file matches, so a stored path that no longer exists
        ' is rejected.
        If Dir(strConnectionString) = "" Then
            MsgBox("Kan ikke finne plassering av databasefil. Prøv å starte AlraVio Terapeut først. Avslutt og start opp dette programmet igjen.", MsgBoxStyle.Critical, "Kan ikke finne databasefil")
            Return ""
        Else
            Return strConnectionString
        End If

    End Function

    'Slå sammen bane og filnavn
    Friend Function SlaaSammedBaneOgFil(ByVal _bane As String, ByVal _fil As String) As String

        ' Adds a separator only when needed: "C:\Data" and "a.mdb" give "C:\Data\a.mdb", a path
        ' ending in "\" is used as is, and an empty path returns the file name alone.
        If Len(_bane) > 0 AndAlso Right(_bane, 1) <> "\" Then
            _bane = _bane & "\"
        Else
        End If

        Return _bane & _fil
    End Function

    'Bestem hvilke filer som skal behandles
    Friend Function HentFilListe(ByVal _konfigurasjon As tpeKonfigurasjon) As String()
        ' Eight names, indices 0 to 7. The same list decides which files restore moves aside and
        ' which archive entries it accepts, and all eight are looked for in the directory of
        ' DataFil.
        Dim _strFiler(7) As String

        'Innkomm
        _strFiler(0) = "innkomm.mdb"

        'Rontgen
        _strFiler(1) = "rontgen.mdb"

        'Brev
        _strFiler(2) = "brev.mdb"

        'Bokmerker
        _strFiler(3) = "bokmerker.mdb"

        'Kasse
        _strFiler(4) = "kasse.mdb"

        'Logg
        _strFiler(5) = "log.mde"

        'KortLeser
        _strFiler(6) = "KortLeser.mde"

        'Hoveddatbase
        _strFiler(7) = Path.GetFileName(_konfigurasjon.DataFil)

        ' The main database entry is the bare file name of DataFil, so it is matched without any
        ' directory part.
        Return _strFiler

    End Function
End Module
