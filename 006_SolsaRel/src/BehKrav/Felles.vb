' Holds module-wide state for BehKrav: code and kilometre-limit settings, database file paths,
' NavnEPJ and VersjonEPJ, and shared datasets and message objects. fellesConnectionStrings turns
' the stored paths into Jet OLE DB connection strings, and its FillXMLData loads the OXMLGD table
' from RegningFil into XMLDataSet. FillATData then takes the distinct TID, PID, SID and BID values
' from that table and loads the matching rows into ATData, so FillXMLData has to run first.
' KlargjoerDataSet swaps in fresh BehandlerKrav and MsgHead objects between runs.
Imports System.Data
Imports System.IO

Namespace BehKrav
Module Felles
    ''' <summary>
    ''' These two are created once and never replaced; KlargjoerDataSet leaves them untouched, so
    ''' ATData keeps the rows added by earlier FillATData calls.
    ''' </summary>
    Private ReadOnly _ATDataSet As New ATDataSet
    Private ReadOnly _XMLDataTable As New SolsaRel.XMLInnDataSet.OXMLGDDataTable
    Private _BehandlerKrav As New SolsaRel.BehandlerKrav.BehandlerKrav
    Private _MsgHead As New SolsaRel.MsgHead.MsgHead
    Friend Property T_HJEMMEBEHANDLINGSTAKSTKODE As String = "F1"
    Friend Property T_KVITTERINGSTAKSTKODE1 As String = "F33"
    Friend Property T_KVITTERINGSTAKSTKODE2 As String = "F2.3"
    Friend Property T_OSLOTILLEGGTAKSTKODE1 As String = "F23"
    Friend Property T_OSLOTILLEGGTAKSTKODE2 As String = "F2.2"
    Friend Property T_OSLOTILLEGGTAKSTKODEKOMMUNE As String = "F32"
    Friend Property T_REISEPRKMTAKSTKODE As String = "F21"
    Friend Property T_OFFENTLIGKOMMOVERTAKSTKODE As String = "F31b"
    Friend Property T_OFFENTLIGKOMMTAKSTKODE As String = "F31"
    Friend Property T_REISETILLEGGANNENFORSTETAKSTKODE As String = "F22a"
    Friend Property T_REISETILLEGGANNENANDRETAKSTKODE As String = "F22b"
    ''' <summary>
    ''' The backing field is Long while the property is Int32, so reads pass through CInt.
    ''' </summary>
    Private _T_KILOMETERGRENSE As Long = 9000
    Friend Property T_KILOMETERGRENSE As Int32
        Get
            Return CInt(_T_KILOMETERGRENSE)
        End Get
        Set(value As Int32)
            _T_KILOMETERGRENSE = value
        End Set
    End Property
    Friend Property MottakerNavn As String = "HELFO"
    Private _dataFile As String = ""
    Private _systemFile As String = ""
    Private _postFile As String = ""
    Private _regningFile As String = ""
    Friend Property DataBaseFil As String
        Get
            Return _dataFile
        End Get
        Set(value As String)
            _dataFile = value
        End Set
    End Property
    Friend Property SystemFil As String
        Get
            Return _systemFile
        End Get
        Set(value As String)
            _systemFile = value
        End Set
    End Property
    Friend Property PostFil As String
        Get
            Return _postFile
        End Get
        Set(value As String)
            _postFile = value
        End Set
    End Property
    Friend Property RegningFil As String
        Get
            Return _regningFile
        End Get
        Set(value As String)
            _regningFile = value
        End Set
    End Property
    Private _oppgiBehandlerIdent As Boolean = False
    Friend Property OppgiBehandlerIdent As Boolean
        Get
            Return _oppgiBehandlerIdent
        End Get
        Set(value As Boolean)
            _oppgiBehandlerIdent = value
        End Set
    End Property
    Private _navnEPJ As String = Nothing
    Friend Property NavnEPJ As String
        Get
            Return _navnEPJ
        End Get
        Set(value As String)
            _navnEPJ = value
        End Set
    End Property
    Private _versjonEPJ As String = Nothing
    Friend Property VersjonEPJ As String
        Get
            Return _versjonEPJ
        End Get
        Set(value As String)
            _versjonEPJ = value
        End Set
    End Property
    ''' <summary>
    ''' Gives BehandlerKrav and MsgHead new empty instances; any caller still holding the old
    ''' objects keeps working on those.
    ''' </summary>
    Friend Sub KlargjoerDataSet()
        _BehandlerKrav = New SolsaRel.BehandlerKrav.BehandlerKrav
        _MsgHead = New SolsaRel.MsgHead.MsgHead
    End Sub
    Friend ReadOnly Property BehandlerKrav As SolsaRel.BehandlerKrav.BehandlerKrav
        Get
            Return _BehandlerKrav
        End Get
    End Property
    Friend ReadOnly Property MsgHead As SolsaRel.MsgHead.MsgHead
        Get
            Return _MsgHead
        End Get
    End Property
    Friend ReadOnly Property ATData As ATDataSet
        Get
            Return _ATDataSet
        End Get
    End Property
    Friend ReadOnly Property XMLDataSet As SolsaRel.XMLInnDataSet.OXMLGDDataTable
        Get
            Return _XMLDataTable
        End Get
    End Property
    ''' <summary>
    ''' Runs a fresh query filtered by _landsKode on every read and returns Land from the first row,
    ''' or an empty string when no row matches or Land is null.
    ''' </summary>
    Friend ReadOnly Property GetNasjonalitet(_landsKode As String) As String
        Get
            Dim dSett As New SolsaRel.PostKDataSet.tbl_LandskoderDataTable
            Dim dAdapt As New SolsaRel.PostKDataSetTableAdapters.tbl_LandskoderTableAdapter

            dAdapt.Fill(dSett, _landsKode)
            If dSett.Rows.Count > 0 Then
                Dim _r As SolsaRel.PostKDataSet.tbl_LandskoderRow
                _r = dSett.Rows(0)
                Dim fTo As String
                If Not _r.IsLandNull Then
                    fTo = _r.Land
                Else
                    fTo = ""
                End If
                Return fTo
            Else
                Return ""
            End If
        End Get
    End Property
    Friend Sub FillATData()
        Dim _tadapterT As New SolsaRel.ATDataSetTableAdapters.tbl_TerapeuterTableAdapter
        ' With ClearBeforeFill False each Fill appends, so one call per distinct ID builds up the
        ' whole set instead of keeping only the last ID's rows.
        _tadapterT.ClearBeforeFill = False
        ' Opened before the loops and closed in Finally, even if a Fill throws.
        _tadapterT.Connection.Open()
        Try

        ' If XMLDataSet is empty because FillXMLData has not run or loaded nothing, every loop
        ' here is skipped and no rows are added.
        For Each dRad As DataRow In GrupperBy("TID", XMLDataSet).Rows
            _tadapterT.Fill(_ATDataSet.tbl_Terapeuter, dRad("TID"))
        Next

        Dim _tadapterPN As New SolsaRel.ATDataSetTableAdapters.tbl_PasienterTableAdapter
        Dim _tadapterEOS As New SolsaRel.ATDataSetTableAdapters.tbl_Pasienter_EOSTableAdapter
        _tadapterPN.ClearBeforeFill = False
        _tadapterEOS.ClearBeforeFill = False
        ' Each distinct PID fills both tbl_Pasienter and tbl_Pasienter_EOS.
        For Each dRad As DataRow In GrupperBy("PID", XMLDataSet).Rows
            _tadapterPN.Fill(_ATDataSet.tbl_Pasienter, dRad("PID"))
            _tadapterEOS.Fill(_ATDataSet.tbl_Pasienter_EOS, dRad("PID"))
        Next

        Dim _tadapterBS As New SolsaRel.ATDataSetTableAdapters.tbl_BehandlingsSerieTableAdapter
        _tadapterBS.ClearBeforeFill = False

        For Each dRad As DataRow In GrupperBy("SID", XMLDataSet).Rows
            _tadapterBS.Fill(_ATDataSet.tbl_BehandlingsSerie, dRad("SID"))
        Next

        Dim _tadapterB As New SolsaRel.ATDataSetTableAdapters.tbl_BehandlingTableAdapter
        _tadapterB.ClearBeforeFill = False

        For Each dRad As DataRow In GrupperBy("BID", XMLDataSet).Rows
            _tadapterB.Fill(_ATDataSet.tbl_Behandling, dRad("BID"))
        Next
        Finally
            _tadapterT.Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' DataView.ToTable with distinct set to True returns a new table holding only that column's
    ''' distinct values; for example, TID values 5, 5, 7 give two rows, 5 and 7.
    ''' </summary>
    Friend Function GrupperBy(_sGroupByColumn As String, _dSourceTable As DataTable) As DataTable
        Dim dv = New DataView(_dSourceTable)
        Return dv.ToTable(True, _sGroupByColumn)
    End Function
    Friend Function GetXMLFromXMLDoc(xmlDoc As Xml.XmlDocument) As String
        ' GetTempFileName creates an empty file with a unique name, which is deleted before Save
        ' and again after its text is read back.
        Dim strTempFileXML As String = My.Computer.FileSystem.GetTempFileName
        File.Delete(strTempFileXML)
        xmlDoc.Save(strTempFileXML)
        Dim strXMLSource As String = File.ReadAllText(strTempFileXML)
        File.Delete(strTempFileXML)
        Return strXMLSource
    End Function
End Module
''' <summary>
''' The properties read the paths straight from Felles, so those paths must be set before any
''' connection string is built.
''' </summary>
Friend Class fellesConnectionStrings
    Friend ReadOnly Property Datafil As String
        Get
            Return Felles.DataBaseFil
        End Get
    End Property
    Friend ReadOnly Property Systemfil As String
        Get
            Return Felles.SystemFil
        End Get
    End Property
    Friend ReadOnly Property RegningsFil As String
        Get
            Return Felles.RegningFil
        End Get
    End Property
    Friend ReadOnly Property PostFil As String
        Get
            Return Felles.PostFil
        End Get
    End Property
    Friend Function AT3Connectionstring() As String
        ' Datafil and Systemfil are wrapped in single quotes here, unlike the paths in the other
        ' two strings.
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Datafil & "';Password=USER_PASSWORD;Jet OLEDB:System Database='" & Systemfil & "';Jet OLEDB:Database Password=DATABASE_PASSWORD;User ID=USER_ID;"
    End Function
    Friend Function RegningConnectionString() As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RegningsFil & ";Jet OLEDB:Database Password=REGNING_PASSWORD;"
    End Function
    Friend Function PostkontorConnectionString() As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PostFil & ";Jet OLEDB:Database Password=POSTKONTOR_PASSWORD;"
    End Function
    Friend Sub FillXMLData()
        Dim _TA As New SolsaRel.XMLInnDataSetTableAdapters.OXMLGDTableAdapter
        ' A failure is shown in a message box and swallowed, so callers get no exception; if Open
        ' fails, XMLDataSet stays empty after the Clear.
        Try
            _TA.ClearBeforeFill = True
            Felles.XMLDataSet.Clear()
            ' Replaces the adapter's own connection string so that it reads from RegningFil.
            _TA.Connection.ConnectionString = RegningConnectionString()
            _TA.Connection.Open()


            _TA.Fill(Felles.XMLDataSet)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            _TA.Connection.Close()
        End Try
    End Sub
End Class
End Namespace
