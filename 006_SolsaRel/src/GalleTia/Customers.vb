' Lets the user pick a patient, writes that patient's data into an XML input file, starts the Exor
' executable on it, and merges the programs Exor reports back into tbl_ExorPrograms. A save click
' or a grid click fills a new XMLinputFile through PrepareInputInterface and
' SetCustomerDataIntoInputInterface, then StartExor launches the executable with input.xml from
' Variabler.WorkingDirectory. The form-level _wrapper raises OutputFileCreated, and its handler
' loads the output. IncomingNewCoustomerPrograms then matches each output entry to a patient by
' GUID, adds or updates that patient's programs and deletes the ones not reported. Last, it
' reselects the patient and raises DataHaveChanged.
Imports System.Data.SqlClient


Namespace GalleTia
Partial Friend Class Customers

    ''' <summary>
    ''' Output side of the exchange: its OutputFileCreated event drives the import, and
    ''' StartWatching sets its WorkingDirectory; the local _wrapper variables in other methods are
    ''' separate XMLinputFile objects that shadow this field.
    ''' </summary>
    Private WithEvents _wrapper As New XMLoutputFile
    Private WithEvents _exorPros As Process = Nothing
    Friend _postConnString As String
    Friend _customerID As Integer = 0

#Region "Properties"
    Friend Event DataHaveChanged()

    ''' <summary>
    ''' Same input as VisTreningsprogrammer plus program_id and program_name, so Exor receives one
    ''' chosen program; a Nothing row does nothing, and a failed CreateFile shows the error without
    ''' starting Exor.
    ''' </summary>
    Private Sub PrepareInterfaceWithProgram(ByRef _programRow As AlraVioDataSet.tbl_ExorProgramsRow)
        If _programRow Is Nothing Then Exit Sub
        Dim _wrapper As New XMLinputFile
        Me.PrepareInputInterface(_wrapper)
        _wrapper.program_id = _programRow.ExorID
        If Not _programRow.IsProgramNameNull Then
            _wrapper.program_name = _programRow.ProgramName
        End If
        If Not _wrapper.CreateFile Then
            MsgBox(_wrapper.LastError)
        Else
            Me.StartWatching()
        End If
    End Sub

    Private Sub StartExor()
        Dim step_ As Integer = 0
        ' Input file path; it must exist before Exor is launched.
        Dim _fileArguments As String = Variabler.WorkingDirectory & "\input.xml"
        Dim _fileDirectory As String = Variabler.WorkingDirectory
        Dim _fileName As String
        ' Command line in cmd form, used only as text in the error message to help diagnose a
        ' failed start.
        Dim _MSGboxText As String = "/C " & Chr(34) & Variabler.ExorFile & Chr(34) & " " & Chr(34) & _fileArguments & Chr(34)
        If _exorPros Is Nothing Then
            _exorPros = New System.Diagnostics.Process()
        End If
        Try
            ' step_ records how far startup got, so the error message shows where it failed: 1 is
            ' checks, 4 is the launch call, 5 is after it.
            step_ = 1
            'Start Exor Premium
            If Not System.IO.File.Exists(Variabler.ExorFile) Then
                step_ = 2
                MsgBox("Kan ikke finne filen:" & Variabler.ExorFile)
                Exit Sub
            End If

            If Not System.IO.File.Exists(_fileArguments) Then
                step_ = 3
                MsgBox("Kan ikke finne filen:" & _fileArguments)
                Exit Sub
            End If

            Dim _fil As New IO.FileInfo(Variabler.ExorFile)
            _fileDirectory = _fil.Directory.ToString
            _fileName = _fil.Name
            ' With UseShellExecute True, WorkingDirectory is the folder that holds the program,
            ' which is why the path is split into Exor's folder and its bare file name;
            ' ErrorDialog only takes effect in this mode.
            Dim _pinfo As New System.Diagnostics.ProcessStartInfo()

            _pinfo.ErrorDialog = True
            _pinfo.FileName = _fileName
            _pinfo.WorkingDirectory = _fileDirectory
            _pinfo.UseShellExecute = True

            ' Quoted, so a working folder with spaces stays one argument.
            _pinfo.Arguments = Chr(34) & _fileArguments & Chr(34)

            step_ = 4
            Diagnostics.Process.Start(_pinfo)
            step_ = 5
        Catch ex As Exception
            MsgBox("Feil i oppstartsrutine (" & step_ & ") " & ex.Message & vbCrLf & vbCrLf & "Exor:" & Variabler.ExorFile & vbCrLf & vbCrLf & "Arguments:" & _fileArguments & vbCrLf & vbCrLf & _MSGboxText)
        End Try
    End Sub


    Friend Property CustomerID() As Integer
        Get
            ' Stays 0 if the selection cannot be read, and callers treat 0 as no customer
            ' selected.
            Dim _id As Integer = 0
            Try
                _id = CustomersComboBox.SelectedValue
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Return _id
        End Get
        Set(ByVal value As Integer)
            Try
                ' Find returns -1 when no patient has this ID, and assigning -1 to SelectedIndex
                ' clears the combo box selection rather than throwing.
                Dim _idx As Integer = TblPasienterBindingSource.Find("ID", value)
                CustomersComboBox.SelectedIndex = _idx

            Catch ex As Exception
                MsgBox("Feil under setting av kunde nummer (property CustomerID i Customers.vb)" & vbCrLf &
                       ex.Message, vbCritical, "Feil")
            End Try

        End Set
    End Property

#End Region 'Properties

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        VisTreningsprogrammer()
    End Sub


    Friend Sub VisTreningsprogrammer()
        Dim _wrapper As New XMLinputFile
        Me.PrepareInputInterface(_wrapper)
        If Not _wrapper.CreateFile Then
            MsgBox("Wrapper error:" & _wrapper.LastError)
            Exit Sub
        End If
        ' When BrukExorLive is off the path goes through StartWatching, which also points the
        ' output _wrapper at the working directory before calling StartExor.
        If Not Variabler.BrukExorLive Then
            Me.StartWatching()
            Exit Sub
        End If
        Me.StartExor()

    End Sub

    Private Sub PrepareInputInterface(ByRef wrapper As XMLinputFile)

        ' Each early exit leaves the wrapper unfilled without a message, and callers still call
        ' CreateFile on it.
        Dim _selectedCustomerID As Integer = Me.CustomerID
        If _selectedCustomerID = 0 Then Exit Sub
        Dim _custRow As AlraVioDataSet.tbl_PasienterRow
        Dim _masterRow As AlraVioDataSet.tbl_TerapeuterRow
        _custRow = Me.AlraVioDataSet.tbl_Pasienter.FindByID(_selectedCustomerID)
        If _custRow Is Nothing Then Exit Sub
        If _custRow.IsGUIDnrNull Then Exit Sub
        Dim _customerGUid As String = _custRow.GUIDnr
        If Me.AlraVioDataSet.tbl_Terapeuter.Rows.Count = 0 Then Exit Sub
        ' The first therapist row is the sender: its Navn becomes both source_user and instructor.
        _masterRow = Me.AlraVioDataSet.tbl_Terapeuter.Rows(0)
        If _masterRow Is Nothing Then Exit Sub

        With wrapper
            .WorkingDirectory = Variabler.WorkingDirectory
            .source = "AlraVio Terapeut"
            .source_user = _masterRow("Navn")
            ' The patient GUID is sent as the customer number; IncomingNewCoustomerPrograms
            ' matches returned rows on this same value.
            .source_customerno = _customerGUid
            .instructor = .source_user
            SetCustomerDataIntoInputInterface(wrapper, _custRow)
        End With
    End Sub


    Private Sub SetCustomerDataIntoInputInterface(ByRef wrapper As XMLinputFile, ByRef _custRow As AlraVioDataSet.tbl_PasienterRow)
        With wrapper
            .WorkingDirectory = Variabler.WorkingDirectory
            If Not _custRow.IsNavnNull Then
                .firstname = _custRow.Navn
            End If
            If Not _custRow.IsAdresseNull Then
                .address = _custRow.Adresse
            End If
            If Not _custRow.IsAdresse2Null Then
                .address2 = _custRow.Adresse2
            End If
            If Not _custRow.IsPostnrIDNull Then
                .postalcode = _custRow.PostnrID
                ' Looks up the postal place from the code just set, so a missing or unknown code
                ' gives an empty place.
                .place = GetPostplace(.postalcode)
            End If
            ' country and comment are always sent empty; other fields are set only when the column
            ' is not null, otherwise they keep the wrapper's own values.
            .country = ""
            If Not _custRow.IsFødselsdatoNull Then
                .born = _custRow.Fødselsdato
            End If
            If Not _custRow.IsTlfJobbNull Then
                .phone_work = _custRow.TlfJobb
            End If
            If Not _custRow.IsTelefonNull Then
                .phone_home = _custRow.Telefon
            End If
            If Not _custRow.IsMobilNull Then
                .mobile = _custRow.Mobil
            End If
            If Not _custRow.IsemailNull Then
                .email = _custRow.email
            End If
            .comment = ""

        End With

    End Sub

    ''' <summary>
    ''' Returns the Poststed of the last matching row with a non-null place, for example the second
    ''' of two rows for one code; returns empty when nothing matches or the query fails.
    ''' </summary>
    Private Function GetPostplace(ByVal _postNumber As String) As String
        Dim _ret As String = ""
        Try
            Dim _ta As New PostKDataSetTableAdapters.tbl_PoststederTableAdapter
            _ta.Connection.ConnectionString = _postConnString
            Dim _pnr As PostKDataSet.tbl_PoststederDataTable
            _pnr = _ta.GetDataByPostnr(_postNumber)
            If Not _pnr Is Nothing Then
                For Each r As PostKDataSet.tbl_PoststederRow In _pnr
                    If Not r.IsPoststedNull Then
                        _ret = r.Poststed
                    End If
                Next
            End If

        Catch ex As Exception
            MsgBox("Kan ikke hente frem poststed." & vbCrLf & "(" & ex.Message & ")", MsgBoxStyle.Critical, "Poststed ikke hentet")
        End Try

        Return _ret
    End Function

    Private Sub _wrapper_OutputFileCreated() Handles _wrapper.OutputFileCreated
        ' After an error is shown and cleared, the import below still runs on whatever
        ' OutputDataset currently holds.
        If _wrapper.IsError Then
            MsgBox(_wrapper.LastError)
            _wrapper.ClearError()
        Else
            _wrapper.LoadXMLFile()
        End If

        Me.IncomingNewCoustomerPrograms()

    End Sub

    Private Sub IncomingNewCoustomerPrograms()
        Dim _pasientID As String = ""
        Dim _updatePasient As String = ""

        ' An output row whose source_customerno matches no patient GUID ends this loop, so later
        ' rows are not processed.
        For Each _programRow As DataRow In _wrapper.OutputDataset.Tables("exoroutput").Rows
            _pasientID = IIf(_programRow.IsNull("source_customerno"), "", _programRow("source_customerno"))
            Dim _kunde As AlraVioDataSet.tbl_PasienterRow = Nothing
            For Each _row As AlraVioDataSet.tbl_PasienterRow In Me.AlraVioDataSet.tbl_Pasienter.Rows
                If Not _row.IsGUIDnrNull AndAlso _row.GUIDnr = _pasientID Then
                    _kunde = _row
                    Exit For
                End If
            Next
            If _kunde Is Nothing Then Exit For

            ' Holds the last matched patient's ID; with rows for patients 5 and then 7, patient 7
            ' is selected at the end, and with no match it stays empty and the selection is
            ' unchanged.
            _updatePasient = CStr(_kunde.ID)
            Dim _exorProgramsRows As DataRow() = _programRow.GetChildRows("exoroutput_programs")
            For Each _programRows As DataRow In _exorProgramsRows
                'Going thru the rows in the xml.
                'DataGrid have ID from the database (primary.) add new programs if not exist.
                Dim _dataRows As DataRow() = _programRows.GetChildRows("programs_program")
                For Each _row As DataRow In _dataRows
                    Dim _addNew As Boolean = False
                    Dim _programExorID As String
                    If _row.IsNull("id") Then
                        _programExorID = ""
                    Else
                        _programExorID = _row("id")
                    End If
                    Dim _newItem As AlraVioDataSet.tbl_ExorProgramsRow
                    ' The key is patient plus Exor ID; a null id maps to an empty string, so one
                    ' such program per patient is updated repeatedly instead of being added each
                    ' time.
                    _newItem = Me.AlraVioDataSet.tbl_ExorPrograms.FindByPasientIDExorID(CInt(_updatePasient), _programExorID)
                    If _newItem Is Nothing Then
                        _newItem = Me.AlraVioDataSet.tbl_ExorPrograms.Newtbl_ExorProgramsRow
                        _addNew = True
                    End If
                    With _newItem
                        ' Setting the columns on an existing row moves it out of the Unchanged
                        ' state, which the delete pass below relies on.
                        .PasientID = CInt(_updatePasient)
                        .ExorID = _programExorID
                        If _row.IsNull("name") Then
                            .ProgramName = ""
                        Else
                            .ProgramName = _row("name")
                        End If
                        If _row.IsNull("regdate") Then
                            .RegDate = ""
                        Else
                            .RegDate = _row("regdate")
                        End If
                    End With
                    If _addNew Then
                        Me.AlraVioDataSet.tbl_ExorPrograms.Addtbl_ExorProgramsRow(_newItem)
                    End If
                Next
                'Delete old programs
                For Each _program As AlraVioDataSet.tbl_ExorProgramsRow In Me.AlraVioDataSet.tbl_ExorPrograms
                    ' Unchanged rows of this patient are those absent from the incoming list.
                    ' Delete only marks an existing row as Deleted and leaves it in the
                    ' collection, so enumeration continues. This pass runs once per programs
                    ' element.
                    If _program.PasientID = CInt(_updatePasient) AndAlso _program.RowState = DataRowState.Unchanged Then
                        _program.Delete()
                    End If
                Next
            Next
        Next
        ' Selection happens once, after all rows are merged, so the bound program grid shows the
        ' patient whose programs just changed.
        If Len(_updatePasient) > 0 Then
            Me.SetSelectedCustomer(_updatePasient)
        End If

        RaiseEvent DataHaveChanged()
    End Sub
    Public Delegate Sub SetSelectedValueCallBack(ByVal _custNr As String)
    Public Delegate Sub SetUpdateTreeCallBack(ByVal _custNr As String)
    Private Sub SetSelectedCustomer(ByVal _custNr As String)
        ' The output event may be raised off the UI thread, so the call re-enters itself through
        ' Invoke before touching the combo box.
        If Me.CustomersComboBox.InvokeRequired Then
            Dim d As New SetSelectedValueCallBack(AddressOf SetSelectedCustomer)
            Invoke(d, New Object() {_custNr})
            Return
        End If
        Me.CustomersComboBox.SelectedValue = CInt(_custNr)
    End Sub


    Private Sub QuitButton_Click(sender As Object, e As EventArgs) Handles QuitButton.Click
        Me.Close()
    End Sub

    Friend Sub StartWatching()
        ' The working directory is set before StartExor so the output wrapper uses the same folder
        ' as input.xml.
        _wrapper.WorkingDirectory = Variabler.WorkingDirectory
        Me.StartExor()
    End Sub

    ''' <summary>
    ''' Clearing the reference lets StartExor create a new Process object next time.
    ''' </summary>
    Private Sub _exorPros_Exited(sender As Object, e As EventArgs) Handles _exorPros.Exited
        _exorPros = Nothing
    End Sub

    Private Sub ProgramsDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProgramsDataGridView.CellClick
        ' Only clicks in the VisProgram column act; Current is the program row the binding source
        ' has selected, which is expected to be under the clicked cell.
        If e.ColumnIndex = Me.ProgramsDataGridView.Columns("VisProgram").Index Then
            Dim _row As AlraVioDataSet.tbl_ExorProgramsRow
            _row = DirectCast(DirectCast(TblPasientertblExorProgramsBindingSource.Current, DataRowView).Row, AlraVioDataSet.tbl_ExorProgramsRow)
            ' PrepareInterfaceWithProgram starts Exor through StartWatching.
            Me.PrepareInterfaceWithProgram(_row)

        End If
    End Sub

    Private Sub Customers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Framework and application versions are shown on the form for support.
        Me.lblFramework.Text = "Framework: " & Environment.Version.ToString
        Me.lblVersjon.Text = "Versjon: " & My.Application.Info.Version.ToString
        ' Mono's BindingSource has the related programs to sort only when a patient is selected.
        If Me.TblPasienterBindingSource.Count > 0 Then Me.TblPasientertblExorProgramsBindingSource.Sort = "RegDate DESC"
    End Sub
End Class
End Namespace
