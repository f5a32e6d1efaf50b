' Imports a fee register (takster plus their remarks) from an XML file into two database tables,
' and exports those tables back to XML. Import reads the file into the typed Takstregister
' dataset, fills the two in-memory database tables, merges the XML rows into them by key, and then
' writes the changes back through table adapters. Export fills the same tables, rebuilds the XML
' hierarchy from them and writes it to a file. The three tables are instance fields shared by both
' paths, so each public call refills or clears them before use. File paths and the owner window
' handle are set through properties before the calls.
Imports System.IO
Imports SolsaRel.BehKrav

Namespace TakstregisterImport
<Microsoft.VisualBasic.ComClass("62A8B3D4-24D9-45B8-B617-B7FB7EC05100", "093BCBE3-51B5-4555-BD8F-982367270363", "1B381FE1-B983-4A8E-802E-C3E7D8A43611")> _
Public Class Takstimport

#Region "COM GUIDs"
    ''' <summary>
    ''' These three strings must equal the GUIDs in the ComClass attribute above; changing them
    ''' changes the COM identity that clients bind to.
    ''' </summary>
    Public Const ClassId As String = "62A8B3D4-24D9-45B8-B617-B7FB7EC05100"
    Public Const InterfaceId As String = "093BCBE3-51B5-4555-BD8F-982367270363"
    Public Const EventsId As String = "1B381FE1-B983-4A8E-802E-C3E7D8A43611"
#End Region

    ''' <summary>
    ''' Integer default, so this is 0 until SetMotherHWND is called; it is passed on to the file
    ''' dialogs.
    ''' </summary>
    Private _motherHWND As Integer = Nothing

    ''' <summary>
    ''' Holds the XML side for both import and export; LesInnXMLFil and DatabaseTilImport each clear
    ''' it before refilling.
    ''' </summary>
    Private ReadOnly _takstregisterImportXML As New Takstregister
    Private ReadOnly _takstregisterDatabase As New ATakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterDataTable
    Private ReadOnly _takstregisterMerknaderDatabase As New ATakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MDataTable

#Region "Egenskapsettere"

    ''' <summary>
    ''' Write-only and stored in the shared Felles member, so the value applies to every instance,
    ''' not just this one.
    ''' </summary>
    WriteOnly Property SetDataFile As String
        Set(ByVal value As String)
            ' Denne variabelen er nødvendig for å få statusmeldinger i klienten.
            Felles.DataBaseFil = value
        End Set
    End Property
    ''' <summary>
    ''' Like the other file properties, this reads and writes Felles directly rather than keeping a
    ''' copy in the instance.
    ''' </summary>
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

    WriteOnly Property SetMotherHWND() As Integer
        Set(ByVal value As Integer)
            _motherHWND = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Runs read, fill, merge and save in that order and stops at the first step that returns
    ''' False; each step shows its own message box, so the caller only sees False. An empty path
    ''' returns False with no message, and Nothing would throw on Length.
    ''' </summary>
    Public Function ImporterTakstregister(ByVal TakstFil As String, ByVal SlettTakstregister As Boolean, ByVal OverskrivTakster As Boolean) As Boolean

        If TakstFil.Length = 0 Then
            Return False
        End If

        If LesInnXMLFil(TakstFil) = False Then
            Return False
        End If

        ' The database rows must be loaded before merging, because ImportTilDatabase matches
        ' against these in-memory tables.
        If HentInnTaksterFraDatabase() = False Then
            Return False
        End If

        If ImportTilDatabase(SlettTakstregister, OverskrivTakster) = False Then
            Return False
        End If

        ' Only here do the merged and deleted rows reach the database; if this fails, the
        ' in-memory tables keep the unsaved changes until the next fill clears them.
        If OppdaterDatabase() = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Eksporterer takstregisteret ditt over til XML-fil.
    ''' </summary>
    Public Function EksporterTakstregister(ByVal EksportFil As String) As Boolean
        ' Same early-exit pattern as the import: fill from the database, convert, then write the
        ' file.
        If EksportFil.Length = 0 Then
            Return False
        End If

        If HentInnTaksterFraDatabase() = False Then
            Return False
        End If

        If DatabaseTilImport() = False Then
            Return False
        End If

        If SkrivTilXMLFil(EksportFil) = False Then
            Return False
        End If

        Return True
    End Function

    Public Function BestemImportFil() As String
        ' The stored window handle is handed to the dialog helper so the dialog can be owned by
        ' the calling window.
        Dim importFilbehandling As New Filbehandling With {.SetMotherHWND = _motherHWND}
        Return importFilbehandling.BrowseFileDialog("Finn filen som inneholder takstregisteret ditt.", "XML filer (.xml)|*.xml", "")
    End Function

    Public Function BestemEksportFil() As String
        Dim eksportFilbehandling As New Filbehandling With {.SetMotherHWND = _motherHWND}
        Return eksportFilbehandling.SaveFileDialog("Hvor ønsker du å eksportere takstregisteret?", "XML filer (.xml)|*.xml", "", "", "xml")
    End Function

#Region "Prosedyrer som er med på å håndtere xml filen"

    Private Function LesInnXMLFil(ByVal _filNavn As String) As Boolean
        Try
            ' A missing file gets its own message here; every other read failure is caught below
            ' and shown with the exception text.
            If IO.File.Exists(_filNavn) = False Then
                MessageBox.Show("Kan ikke finne filen '" & _filNavn & "'.", "Feil under henting av Takstregister.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            ' Mange raceconditions her dessverre...
            _takstregisterImportXML.Clear()
            ' Clear comes first so rows from an earlier read are not merged with the new file's
            ' rows.
            _takstregisterImportXML.ReadXml(_filNavn)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil under henting av Takstregister.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

    Private Function SkrivTilXMLFil(ByVal _filNavn As String) As Boolean
        Try
            ' If the user declines overwriting, False is returned without another message and the
            ' export ends.
            If IO.File.Exists(_filNavn) Then
                ' Hvis filen eksisterer skal vi først prøve å slette denne.
                If MessageBox.Show("Filen '" & _filNavn & "' eksisterer allerede. Ønsker du å overskrive denne?", "Overskrive fil?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                    Return False
                End If
                ' The existing file is deleted before WriteXml writes it anew.
                IO.File.Delete(_filNavn)
            End If
            _takstregisterImportXML.WriteXml(_filNavn)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil under skriving av xml fil.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

#End Region

#Region "Prosedyrer som håndterer import til database"

    Private Function HentInnTaksterFraDatabase() As Boolean
        Try
            Dim taksterFraDatabase As New SolsaRel.ATakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_TakstregisterTableAdapter
            Dim merknaderFraDatabase As New SolsaRel.ATakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_Takstregister_MTableAdapter
            ' ClearBeforeFill keeps repeated imports or exports from piling up duplicate rows in
            ' the shared tables.
            taksterFraDatabase.ClearBeforeFill = True
            taksterFraDatabase.Fill(_takstregisterDatabase)
            merknaderFraDatabase.ClearBeforeFill = True
            merknaderFraDatabase.Fill(_takstregisterMerknaderDatabase)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil under henting av data.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

    Private Function OppdaterDatabase() As Boolean
        Try
            Dim taksterInDatabase As New SolsaRel.ATakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_TakstregisterTableAdapter
            Dim merknaderInDatabase As New SolsaRel.ATakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_Takstregister_MTableAdapter

            ' The two Update calls are separate; if the remarks update fails, the fee update has
            ' already run.
            taksterInDatabase.Update(_takstregisterDatabase)
            merknaderInDatabase.Update(_takstregisterMerknaderDatabase)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil under henting av data.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Undersøker om mine innlesede data i _takstregisterDatabase definerer et nytt Takst-element eller om den kun bør fylle inn data i et allerede eksisterende element.
    ''' </summary>
    ''' <param name="_slettData">True dersom grunnlagsdata skal slettes for nye data legges inn.</param>
    ''' <param name="_overskriveEksisterende">True dersom eksisterende data skal overskrives. False dersom allerede eksisterende data skal beholdes.</param>
    ''' <returns>Boolean</returns>
    Private Function ImportTilDatabase(ByVal _slettData As Boolean, ByVal _overskriveEksisterende As Boolean) As Boolean
        ' Declining the confirmation ends the whole import with no changes made.
        If _slettData = True Then
            If MessageBox.Show("Dette vil slette takstregisteret ditt før nye takster hentes inn. Er du sikker på at du ønsker dette?", "Slette takstregisteret?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.Yes Then
                Return False
            End If
            ' Freshly filled rows are Unchanged, so Delete only marks them Deleted and they stay
            ' in the table; the match loops below skip them and OppdaterDatabase sends the
            ' deletes.
            For Each Takst As ATakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterRow In _takstregisterDatabase
                Takst.Delete()
            Next
            For Each Merknad As ATakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MRow In _takstregisterMerknaderDatabase
                Merknad.Delete()
            Next
        End If

        Try
            For Each Takst As Takstregister.TakstRow In _takstregisterImportXML.Takst
                ' Each Takst row reaches its date and user type through its parent Takster row and
                ' that row's GyldigFraDato parent.
                Dim stringDato As String = Takst.TaksterRow.GyldigFraDatoRow.FraDato
                Dim brukerType As Integer = Takst.TaksterRow.GyldigFraDatoRow.Brukertype

                ' Implicit string-to-date conversion; an unparsable date throws and the catch
                ' below ends the whole import.
                Dim _Dato As DateTime = stringDato

                Dim _Takstkode As String = Takst.Takstkode
                Dim _Takst_Beskrivelse As String = Takst.Beskrivelse
                Dim _HonorarTakst As String = Takst.Honorar
                Dim _ReffusjonsTakst As String = Takst.Reffusjon
                Dim _Tillegg As String = Takst.Egenandel
                Dim _Minutter As String = Takst.Tid
                Dim _IndBehFormGruppe As String = Takst.Gruppe

                ' Optional XML fields default to empty strings, so the new database row never gets
                ' DBNull for them.
                Dim _Ugyldig As String = ""
                If Takst.IsUgyldigNull = False Then _Ugyldig = Takst.Ugyldig
                Dim _Gyldig As String = ""
                If Takst.IsGyldigNull = False Then _Gyldig = Takst.Gyldig

                Dim _Merknad As String = ""
                If Takst.IsMerknadNull = False Then _Merknad = Takst.Merknad

                Dim _Repitisjon As Short = 0
                ' Non-numeric values leave 0; a value IsNumeric accepts but Short cannot hold,
                ' such as 40000, throws and aborts the import.
                If Takst.IsRepitisjonNull = False Then If IsNumeric(Takst.Repitisjon) Then _Repitisjon = Short.Parse(Takst.Repitisjon)
                Dim _SerieRepitisjon As Boolean = True
                ' Missing or unparsable values end up True, since TryParse sets False on failure
                ' and the line then resets it.
                If Takst.IsSerieRepitisjonNull = False Then If Boolean.TryParse(Takst.SerieRepitisjon, _SerieRepitisjon) = False Then _SerieRepitisjon = True

                Dim _Krever As String = ""
                If Takst.IsKreverNull = False Then _Krever = Takst.Krever
                Dim _FullBeskrivelse As String = ""
                If Takst.IsFullBeskrivelseNull = False Then _FullBeskrivelse = Takst.FullBeskrivelse

                Dim _takstRow As ATakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterRow = Nothing
                ' Linear scan per XML row: a fee matches only on the same Takstkode, FraDato and
                ' Brukertype, so the same code with another date is added as a new row.
                For Each Row As ATakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterRow In _takstregisterDatabase
                    ' Her sjekker vi om det allerede finnes en takstRow for aktuelt datasett.
                    If Row.RowState <> DataRowState.Deleted AndAlso Row.Takstkode = _Takstkode AndAlso Row.FraDato = _Dato AndAlso Row.Brukertype = brukerType Then
                        _takstRow = Row
                        Exit For
                    End If
                Next

                ' A match with overwrite off is left untouched, so the XML row is effectively
                ' skipped.
                If _takstRow IsNot Nothing Then
                    If _overskriveEksisterende = True Then
                        ' Skal dataen overskrives?
                        _takstRow.Takst_beskrivelse = _Takst_Beskrivelse
                        _takstRow.HonorarTakst = _HonorarTakst
                        _takstRow.ReffusjonsTakst = _ReffusjonsTakst
                        _takstRow.Tillegg = _Tillegg
                        _takstRow.Minutter = _Minutter
                        _takstRow.IndBehFormGruppe = _IndBehFormGruppe
                        ' Brukertype is part of the match key, so this reassigns the same value;
                        ' Ugyldig, Gyldig, Merknad, Repitisjon, SerieRepitisjon, Krever and
                        ' FullBeskrivelse keep their database values.
                        _takstRow.Brukertype = brukerType
                        ' Det er ikke ønskelig å overskrive de andre egenskapene.
                    End If
                Else
                    ' New rows get 0 and False for the seventh and eighth columns, since the XML
                    ' has no values for them.
                    _takstRow = _takstregisterDatabase.Addtbl_BehandlingsSerie_TakstregisterRow(_Takstkode, _Takst_Beskrivelse, _HonorarTakst, _ReffusjonsTakst, _Tillegg, _Minutter, 0, False, _Dato, _IndBehFormGruppe, brukerType, _Ugyldig, _Gyldig, _Merknad, _Repitisjon, _SerieRepitisjon, _Krever, _FullBeskrivelse)
                End If
            Next
            Dim _mType As String = ""

            For Each Merknad As Takstregister.MerknadRow In _takstregisterImportXML.Merknad
                Dim stringDato As String = Merknad.MerknaderRow.GyldigFraDatoRow.FraDato
                Dim brukerType As Integer = Merknad.MerknaderRow.GyldigFraDatoRow.Brukertype

                Dim _Dato As DateTime = stringDato

                Dim _Beskrivelse As String = ""
                Dim _mRow As ATakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MRow = Nothing
                _mType = ""
                ' Checked by column name, so a remark without MType or Beskrivelse gets an empty
                ' string instead of throwing on the typed accessor.
                If Merknad.IsNull("MType") = False Then
                    _mType = Merknad.MType
                End If
                _Beskrivelse = ""
                If Merknad.IsNull("Beskrivelse") = False Then
                    _Beskrivelse = Merknad.Beskrivelse
                End If

                ' Remarks match on MType, Datogruppe and Brukergruppe, so an overwrite can in
                ' practice only change Beskrivelse.
                For Each Row As ATakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MRow In _takstregisterMerknaderDatabase
                    ' Her sjekker vi om det allerede finnes en takstRow for aktuelt datasett.
                    If Row.RowState <> DataRowState.Deleted AndAlso Row.MType = _mType AndAlso Row.Datogruppe = _Dato AndAlso Row.Brukergruppe = brukerType Then
                        _mRow = Row
                        Exit For
                    End If
                Next

                If _mRow IsNot Nothing Then
                    If _overskriveEksisterende = True Then
                        ' Skal dataen overskrives?
                        _mRow.Beskrivelse = _Beskrivelse
                        _mRow.MType = _mType
                        _mRow.Brukergruppe = brukerType
                        _mRow.Datogruppe = _Dato
                    End If
                Else
                    _mRow = _takstregisterMerknaderDatabase.Addtbl_BehandlingsSerie_Takstregister_MRow(_Dato, brukerType, _mType, _Beskrivelse)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil under dataoverføring.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Date nodes are grouped by date and Brukertype, as the import matches them.
    ''' </summary>
    Private Function DatabaseTilImport() As Boolean
        ' Cleared first so the export holds only what is in the database now.
        _takstregisterImportXML.Clear()

        Try
            ' Fees are grouped under one GyldigFraDato row per date and Brukertype; for example
            ' three fees on one date with types 1, 1 and 2 give two date rows, the two type-1 fees
            ' sharing one Takster row.
            For Each takst As ATakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterRow In _takstregisterDatabase
                Dim _Dato As DateTime = takst.FraDato
                _Dato.ToShortDateString()
                Dim _type As Integer = takst.Brukertype
                Dim xmlTakst As Takstregister.GyldigFraDatoRow = Nothing
                Dim xmlTakstDefine As Takstregister.TaksterRow = Nothing
                For Each Row As Takstregister.GyldigFraDatoRow In _takstregisterImportXML.GyldigFraDato.Rows
                    If CType(Row.FraDato, Date) = _Dato AndAlso CInt(Row.Brukertype) = _type Then
                        xmlTakst = Row
                        ' In this loop every date row was created by this loop together with a
                        ' Takster child, so index 0 exists.
                        xmlTakstDefine = xmlTakst.GetTaksterRows(0)
                        Exit For
                    End If
                    xmlTakst = Nothing
                Next
                ' A new date row is created only when no existing one has the same date and type.
                If xmlTakst Is Nothing Then
                    ' I tilfeller xmlTakst er nothing er gyldig fra dato ikke opprettet.
                    xmlTakst = _takstregisterImportXML.GyldigFraDato.AddGyldigFraDatoRow(_Dato, _type) ' skaper en ny dato
                End If
                If xmlTakstDefine Is Nothing Then
                    ' I tilfeller xmlTakstDefine er nothing er ikke takster opprettet.
                    xmlTakstDefine = _takstregisterImportXML.Takster.AddTaksterRow(xmlTakst)
                End If

                ' The fee is attached to its group's Takster row, which ties it to the date and
                ' user type in the written XML.
                _takstregisterImportXML.Takst.AddTakstRow(takst.Takstkode, takst.Takst_beskrivelse, takst.HonorarTakst, takst.ReffusjonsTakst, takst.Tillegg, takst.Minutter, takst.IndBehFormGruppe, takst.Ugyldig, takst.Gyldig, takst.Merknad, takst.Repitisjon, takst.SerieRepitisjon, takst.Krever, takst.FullBeskrivelse, xmlTakstDefine)
            Next
            ' Remarks go under the same date rows as fees, reusing a date row a fee already
            ' created.
            For Each merknad As ATakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MRow In _takstregisterMerknaderDatabase
                Dim _Dato As DateTime = merknad.Datogruppe
                _Dato.ToShortDateString()
                Dim _type As Integer = merknad.Brukergruppe
                Dim xmlTakst As Takstregister.GyldigFraDatoRow = Nothing
                Dim xmlTakstDefine As Takstregister.MerknaderRow = Nothing
                For Each Row As Takstregister.GyldigFraDatoRow In _takstregisterImportXML.GyldigFraDato.Rows
                    If CType(Row.FraDato, Date) = _Dato AndAlso CInt(Row.Brukertype) = _type Then
                        xmlTakst = Row
                        Dim merknaderRows As Takstregister.MerknaderRow() = xmlTakst.GetMerknaderRows()
                        ' A date row created by the fee loop has no Merknader child yet, hence the
                        ' length check before taking the first one.
                        If merknaderRows.Length > 0 Then xmlTakstDefine = merknaderRows(0)
                        Exit For
                    End If
                    xmlTakst = Nothing
                Next
                If xmlTakst Is Nothing Then
                    ' I tilfeller xmlTakst er nothing er gyldig fra dato ikke opprettet.
                    xmlTakst = _takstregisterImportXML.GyldigFraDato.AddGyldigFraDatoRow(_Dato, _type) ' skaper en ny dato
                End If
                ' A Merknader container is added once per date row and shared by every later
                ' remark in the same group.
                If xmlTakstDefine Is Nothing Then
                    ' I tilfeller xmlTakstDefine er nothing er ikke takster opprettet.
                    xmlTakstDefine = _takstregisterImportXML.Merknader.AddMerknaderRow(xmlTakst)
                End If

                _takstregisterImportXML.Merknad.AddMerknadRow(merknad.MType, merknad.Beskrivelse, xmlTakstDefine)
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil under dataoverføring.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

#End Region
End Class
End Namespace
