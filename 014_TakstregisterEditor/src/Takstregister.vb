' Edits the rows of tbl_BehandlingsSerie_Takstregister for one user group, whose number comes from
' a command-line argument. One toolbar combo lists the user groups, a second lists the distinct
' FraDato values for the current group, and the grid shows the rows for the selected date.
' Changing group or date, New, a grid double-click and closing the form all call
' LagreOgEllerAvbryt first, which can save pending grid edits or cancel the action. Two skip flags
' let the code set a combo's selection without its SelectedIndexChanged handler reacting.
' NyTakstkode forms add or open a row, and their DataLagret event refreshes either the date list
' or the grid.
Imports TakstregisterEditor.My.AlraVio.Data
Imports System.Data.SqlClient

Public Class Takstregister
    ''' <summary>
    ''' WithEvents moves the DataLagret handler to each newly assigned form, so a form opened
    ''' earlier no longer triggers a refresh here.
    ''' </summary>
    Dim WithEvents frmNyTakstkode As NyTakstkode
    ''' <summary>
    ''' Index of the last accepted date, put back when a date change is cancelled.
    ''' </summary>
    Dim _tidligereIndex As Int32 = -1
    ''' <summary>
    ''' Set just before code changes the date selection itself; the next SelectedIndexChanged
    ''' consumes it and clears it.
    ''' </summary>
    Dim _skippComboEvent As Boolean = False
    ''' <summary>
    ''' Same role for the group combo; it stays -1 until the user has changed group once.
    ''' </summary>
    Dim _tidligereBrukerTypeIndex As Int32 = -1
    Dim _skippComboBrukerTypeEvent As Boolean = False

    Private Sub Takstregister_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Releases pooled SQL Server and OLE DB connections when the form goes away.
        SqlConnection.ClearAllPools()
        OleDb.OleDbConnection.ReleaseObjectPool()

    End Sub

    Private Sub Takstregister_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The first argument must look like "brukertype=N"; for example "brukertype=3" splits on
        ' "=" into "brukertype" and "3", giving group 3. A missing argument or a non-integer value
        ' closes the form.
        If My.Application.CommandLineArgs.Count = 0 Then
            Me.Close()
            Exit Sub
        End If
        If My.Application.CommandLineArgs(0).Contains("brukertype") = False Then
            Me.Close()
            Exit Sub
        End If
        Dim _type As String = My.Application.CommandLineArgs(0)
        Dim _kommando() As String = _type.Split("="c)
        Dim _brukertypeStreng As String = _kommando(1)
        Dim _brukertypeNr As Integer
        If Int32.TryParse(_brukertypeStreng, _brukertypeNr) = False Then
            Me.Close()
            Exit Sub
        End If
        ' Every query below filters on this settings value.
        My.Settings.Brukertype = _brukertypeNr

        ' Groups load first so the combo shows the group, then the dates, which in turn load the
        ' grid.
        HentInnBrukergrupper()
        HentInnDatoer()
        _skippComboBrukerTypeEvent = False
    End Sub

    Private Sub HentInnBrukergrupper()
        Dim BrukerGrCLS As New BrukergrupperCLS
        Dim FilInnnhold = BrukerGrCLS.HentBrukergrupperFilInnhold
        Dim GruppeDS = BrukerGrCLS.HentBrukergrupperDS(FilInnnhold)
        ' Setting DataSource, DisplayMember, ValueMember or SelectedValue can each raise
        ' SelectedIndexChanged, and the handler clears the flag after one skip, so it is set again
        ' before each step. Load clears it afterwards in case no event came.
        ' Mono: the hosted ComboBox has no BindingContext yet during Load, so it would bind only when
        ' shown and lose SelectedValue; it takes the form's now, as on Windows.
        ToolStripComboBoxBrukergruppe.ComboBox.BindingContext = Me.BindingContext
        _skippComboBrukerTypeEvent = True
        ToolStripComboBoxBrukergruppe.ComboBox.DataSource = GruppeDS.BrukerGrupperDT
        _skippComboBrukerTypeEvent = True
        ToolStripComboBoxBrukergruppe.ComboBox.DisplayMember = "Brukergruppe"
        _skippComboBrukerTypeEvent = True
        ToolStripComboBoxBrukergruppe.ComboBox.ValueMember = "Nr"
        _skippComboBrukerTypeEvent = True
        ToolStripComboBoxBrukergruppe.ComboBox.SelectedValue = My.Settings.Brukertype
    End Sub

    Private Sub HentInnTakstkoder()
        ' An empty date list empties the grid, so a group without codes shows none of another group's.
        If ToolStripComboBox1.SelectedIndex = -1 Then
            TakstregisterDataSett.tbl_BehandlingsSerie_Takstregister.Clear()
            Exit Sub
        End If

        ' The item text was made with ToShortDateString, so CDate reads it back under the same
        ' culture.
        Dim _datoTekst As String = ToolStripComboBox1.SelectedItem.ToString
        Dim _dato As Date = CDate(_datoTekst)
        Try
            Tbl_BehandlingsSerie_TakstregisterTableAdapter.FillByFraDato(TakstregisterDataSett.tbl_BehandlingsSerie_Takstregister, _dato, My.Settings.Brukertype)
            ' The connection is closed after each fill rather than left open between calls.
            Tbl_BehandlingsSerie_TakstregisterTableAdapter.Connection.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil", MessageBoxButtons.OK)
        End Try

    End Sub

    Private Sub HentInnDatoer(Optional beholdEksisterendeVerdi As Boolean = False)
        Try
            Me.FraDatoerGruppertTableAdapter.Fill(Me.TakstregisterDataSett.FraDatoerGruppert, My.Settings.Brukertype)
            Me.FraDatoerGruppertTableAdapter.Connection.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil", MessageBoxButtons.OK)
        End Try
        Dim _tidligereDatoTekst As String = ""
        If beholdEksisterendeVerdi = True Then
            ' The shown date text is kept before the list is cleared, so it can be found again in
            ' the rebuilt list.
            _tidligereDatoTekst = ToolStripComboBox1.SelectedItem
        End If
        ToolStripComboBox1.Items.Clear()
        Dim _datoTekst As String
        For Each _raden As TakstregisterDataSet.FraDatoerGruppertRow In Me.TakstregisterDataSett.FraDatoerGruppert
            Dim _dato = _raden.FraDato
            _datoTekst = _dato.ToShortDateString
            ToolStripComboBox1.Items.Add(_datoTekst)
            If beholdEksisterendeVerdi = True Then

                ' Selecting the previous date again raises SelectedIndexChanged, and the handler
                ' reloads the grid for it.
                If _tidligereDatoTekst = _datoTekst Then
                    ToolStripComboBox1.SelectedItem = _datoTekst
                    _tidligereIndex = ToolStripComboBox1.SelectedIndex
                End If
            Else
                ' Only the first row changes the selection, to index 0; for later rows
                ' SelectedIndex is already 0, so _tidligereIndex ends at 0.
                If ToolStripComboBox1.SelectedIndex = -1 Then
                    ToolStripComboBox1.SelectedIndex = 0
                End If
                _tidligereIndex = ToolStripComboBox1.SelectedIndex
            End If

        Next
        ' The explicit reload also covers an empty date list, where no selection event comes and
        ' the grid must still be emptied.
        If beholdEksisterendeVerdi = False Then
            HentInnTakstkoder()
        End If
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged

        If _skippComboEvent = True Then
            _skippComboEvent = False
            Exit Sub
        End If
        ' On True the previous index is put back with the skip flag set, so that the revert does
        ' not show the save prompt again.
        If LagreOgEllerAvbryt() = True Then
            _skippComboEvent = True
            ToolStripComboBox1.SelectedIndex = _tidligereIndex
            Exit Sub
        Else
            _tidligereIndex = ToolStripComboBox1.SelectedIndex
            HentInnTakstkoder()
        End If

    End Sub

    Private Sub SaveToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripButton.Click

        Try
            ' EndEdit commits an open cell edit into the DataTable, so it counts as a change and
            ' is written.
            RadGridView1.EndEdit()
            If HarDataTableEndringer(TakstregisterDataSett.tbl_BehandlingsSerie_Takstregister) = False Then
                Exit Sub
            End If
            Me.Tbl_BehandlingsSerie_TakstregisterTableAdapter.Update(Me.TakstregisterDataSett.tbl_BehandlingsSerie_Takstregister)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Feil", MessageBoxButtons.OK)
        End Try

    End Sub

    Private Sub NewToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles NewToolStripButton.Click

        If LagreOgEllerAvbryt() = True Then
            Exit Sub
        End If

        frmNyTakstkode = New NyTakstkode

        ' A group without codes has no date yet, so the form keeps its own.
        If Me.ToolStripComboBox1.SelectedItem IsNot Nothing Then
            frmNyTakstkode.txtGyldigFra.Text = Me.ToolStripComboBox1.SelectedItem
            frmNyTakstkode.txtGyldigFra.Value = Date.Parse(Me.ToolStripComboBox1.SelectedItem)
        End If
        Dim _brukerGruppe = Me.ToolStripComboBoxBrukergruppe.ComboBox.SelectedValue
        frmNyTakstkode.Show()
    End Sub

    Private Sub Takstregister_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = LagreOgEllerAvbryt()
    End Sub

    ''' <summary>
    ''' Returns True when the caller must stop: the user cancelled, or the save failed. Returns
    ''' False when there are no changes, the user declined, or the save succeeded.
    ''' </summary>
    Private Function LagreOgEllerAvbryt() As Boolean
        RadGridView1.EndEdit()
        If HarDataTableEndringer(TakstregisterDataSett.tbl_BehandlingsSerie_Takstregister) = False Then
            Return False
        End If
        Dim _kq As String = "De siste endringer er ikke lagret. Ønsker du å lagre?"
        Dim _dr As DialogResult = MessageBox.Show(_kq, "Lagre endringer?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        Select Case _dr
            Case System.Windows.Forms.DialogResult.Yes
                Try
                    Tbl_BehandlingsSerie_TakstregisterTableAdapter.Update(TakstregisterDataSett.tbl_BehandlingsSerie_Takstregister)
                    Tbl_BehandlingsSerie_TakstregisterTableAdapter.Connection.Close()
                    ' False is returned only after a successful update; on an error the message is
                    ' shown and True keeps the edits in place and stops the action.
                    Return False
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Feil", MessageBoxButtons.OK)
                End Try
                Return True

            Case System.Windows.Forms.DialogResult.No
                Return False
            Case Else
                Return True

        End Select

    End Function

    ''' <summary>
    ''' Raised by the child form after it saves, with the date it used.
    ''' </summary>
    Private Sub frmNyTakstkode_DataLagret(_dato As Date) Handles frmNyTakstkode.DataLagret
        ' With no date shown (the group had no codes), the list is built and its first date shown.
        If ToolStripComboBox1.SelectedItem Is Nothing Then
            HentInnDatoer()
            Exit Sub
        End If
        Dim _datoTekst As String = ToolStripComboBox1.SelectedItem.ToString
        Dim _dato1 As Date = CDate(_datoTekst)
        ' A matching date only needs the grid reloaded; any other date may be new to the list, so
        ' the dates are rebuilt and the current date stays selected.
        If _dato1 = _dato Then
            HentInnTakstkoder()
        Else
            HentInnDatoer(True)
        End If
    End Sub

    Private Sub ToolStripComboBoxBrukergruppe_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripComboBoxBrukergruppe.SelectedIndexChanged

        If _skippComboBrukerTypeEvent = True Then
            _skippComboBrukerTypeEvent = False
            Exit Sub
        End If
        If LagreOgEllerAvbryt() = True Then
            _skippComboBrukerTypeEvent = True
            ToolStripComboBoxBrukergruppe.SelectedIndex = _tidligereBrukerTypeIndex
            Exit Sub
        End If
        _tidligereBrukerTypeIndex = ToolStripComboBoxBrukergruppe.SelectedIndex
        ' SelectedValue is the Nr column of the chosen group row, as bound in
        ' HentInnBrukergrupper.
        My.Settings.Brukertype = ToolStripComboBoxBrukergruppe.ComboBox.SelectedValue
        ' Rebuilding the dates without keeping the old one selects the first date of the new group
        ' and reloads the grid.
        HentInnDatoer()
    End Sub

    Private Sub RadGridView1_DoubleClick(sender As Object, e As EventArgs) Handles RadGridView1.DoubleClick
        Dim BrukerGruppeInt = ToolStripComboBoxBrukergruppe.ComboBox.SelectedValue
        Dim _row As Telerik.WinControls.UI.GridViewRowInfo = RadGridView1.CurrentRow
        If _row Is Nothing Then
            Exit Sub
        End If
        ' Code and date are read from the current row and combo before the save prompt runs.
        Dim _takstKode = _row.Cells("Takstkode").Value
        Dim _datoTekst As String = ToolStripComboBox1.SelectedItem.ToString

        If LagreOgEllerAvbryt() = True Then
            Exit Sub
        End If
        frmNyTakstkode = New NyTakstkode
        ' LoadData receives the code, its date and the group, so the form opens that existing row
        ' rather than a blank one.
        frmNyTakstkode.LoadData(_takstKode, Date.Parse(_datoTekst), Integer.Parse(BrukerGruppeInt))
        frmNyTakstkode.Show()
    End Sub

End Class
