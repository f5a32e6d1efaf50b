''' <summary>
''' Shows the remark codes stored for one date and user group, lets the user edit each code's
''' description, and reports the checked codes through LukkSkjema. On Load the table adapter fills a
''' table from txtDato and txtBrukerGruppe, and each row becomes a list item that is checked when
''' its code appears in the comma-separated txtValgt. Selecting an item copies its description into
''' txtMerknad, and leaving txtMerknad stores any edit on that item and sets _dirty. Saving refills
''' the table, writes the changed descriptions back and raises LukkSkjema with the checked codes.
''' Closing with unsaved edits first asks whether to save.
''' </summary>
Public Class Merknader

    Public Event LukkSkjema(ByVal booLagre As Boolean, ByVal strValg As String)

    ' Minimal representasjon av merknadskodene
    Private Class CheckedListBoxItem
        ''' <summary>
        ''' Text holds the code from MType. Changed marks the items whose Description must be
        ''' written back on save.
        ''' </summary>
        Public Text As String = ""
        Public Value As String = ""
        Public Description As String = ""
        Public Selected As Boolean = False
        Public Changed As Boolean = False

        ''' <summary>
        ''' The list displays Text, and LagreEndringer joins the checked items by this same value.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>
    ''' Set only by txtMerknad_Leave and cleared only after LagreEndringer has written the changes;
    ''' KanFortsette and cmdLukk_Click read it.
    ''' </summary>
    Private _dirty As Boolean = False

    ' mekanisme for å lagre endringene hvis vi lukker Form uten å lagre
    Private Function LagreEndringer(Optional ByVal booRaiseEvent As Boolean = True) As Boolean
        ' Lagrer merknadsgrupper for gjeldende dato og brukergruppe

        ' Hent en liste av endringene gjort av brukeren
        Dim strMerknadsgrupper As String = ""
        ' Joins the checked codes with commas, so checked codes A and C give "A,C", and no checked
        ' items give "".
        For Each itm As Object In chkMerknad.CheckedItems
            If strMerknadsgrupper.Length > 0 Then
                strMerknadsgrupper &= ","
            End If
            strMerknadsgrupper &= itm.ToString
        Next

        ' Lagre endringer
        If (_dirty) Then

            ' Fyll tabellen med data
            Dim intBrukergruppe As Integer
            Dim datDatogruppe As Date
            Dim objTakstregisterDataSet As New TakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MDataTable
            datDatogruppe = Date.Parse(txtDato.Text)
            intBrukergruppe = Integer.Parse(txtBrukerGruppe.Text)
            ' The table is filled again here, so the updates are applied to the rows as they are
            ' stored now rather than to the rows loaded at startup.
            Tbl_BehandlingsSerie_Takstregister_MTableAdapter1.Fill(objTakstregisterDataSet, datDatogruppe, intBrukergruppe)

            ' Først finne rett rad
            For Each itm As Object In chkMerknad.Items
                If TypeOf itm Is CheckedListBoxItem Then
                    Dim item As CheckedListBoxItem = CType(itm, CheckedListBoxItem)
                    If (item.Changed) Then
                        ' Bare oppdater i Merknad hvis endret
                        For Each TakstregisterDataSetRow As TakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MRow In objTakstregisterDataSet.Rows
                            ' Only the first row whose MType equals the item's code is updated,
                            ' and rows with a null MType never match.
                            If (Not TakstregisterDataSetRow.IsMTypeNull) AndAlso (TakstregisterDataSetRow.MType = item.Text) Then
                                TakstregisterDataSetRow.Beskrivelse = item.Description
                                ' Each matched row is written to the database at once, not in one
                                ' batch at the end.
                                Me.Tbl_BehandlingsSerie_Takstregister_MTableAdapter1.Update(TakstregisterDataSetRow)
                                Exit For
                            End If
                        Next
                    End If
                End If
            Next
            ' Cleared after the writes, so the FormClosing that follows does not prompt again.
            _dirty = False
        End If

        ' The event is raised with True and the joined codes even when nothing was dirty.
        If booRaiseEvent Then
            RaiseEvent LukkSkjema(True, strMerknadsgrupper)
        End If
        ' Always returns True, so cmdLagre_Click always closes the form and KanFortsette's Yes
        ' branch always allows closing.
        Return True
    End Function

    ' Visning av merknadstekst
    Private Sub chkMerknad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMerknad.SelectedIndexChanged
        If (chkMerknad.SelectedIndex <> -1) Then
            If TypeOf (chkMerknad.SelectedItem) Is CheckedListBoxItem Then
                Dim clbi As CheckedListBoxItem = CType(chkMerknad.SelectedItem, CheckedListBoxItem)
                txtMerknad.Text = clbi.Description
            End If
        End If
    End Sub
    Private Sub txtMerknad_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMerknad.Leave
        If (chkMerknad.SelectedIndex <> -1) Then
            If TypeOf (chkMerknad.SelectedItem) Is CheckedListBoxItem Then
                Dim clbi As CheckedListBoxItem = CType(chkMerknad.SelectedItem, CheckedListBoxItem)
                If (clbi.Description <> txtMerknad.Text) Then
                    clbi.Description = txtMerknad.Text
                    clbi.Changed = True
                    chkMerknad.SelectedItem = clbi
                    _dirty = True
                End If
            End If
        End If
    End Sub

    ' Lagring
    Private Sub cmdLagre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLagre.Click
        ' Close triggers FormClosing, but _dirty is already false by then, so no prompt appears.
        If LagreEndringer() Then Me.Close()
    End Sub

    ' Avslutte
    Private Sub cmdLukk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLukk.Click
        ' The state is captured before Close because Close can save through KanFortsette. If the
        ' user answers Yes, _dirty changes from True to False, the condition below is False, and
        ' the event is not raised a second time.
        Dim booVarEndret As Boolean = _dirty
        Me.Close()
        If Not (booVarEndret AndAlso Not _dirty) Then
            RaiseEvent LukkSkjema(False, "")
        End If
    End Sub

    Private Shared Function ErValgt(ByVal strValgt As String, ByVal strKode As String) As Boolean
        ' An empty code is never treated as chosen, so items from rows with a null MType start
        ' unchecked.
        If strKode.Length = 0 Then Return False
        For Each strDel As String In strValgt.Split(","c)
            ' Parts are trimmed, so "A, B" with the code "B" gives True.
            If strDel.Trim() = strKode Then Return True
        Next
        Return False
    End Function

    ' Laster inn alle mulige merknadsgrupper i listen
    ' On the form's Load: Mono never raises ToolStripContentPanel.Load.
    Private Sub ToolStripContainer1_ContentPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fyller tabellen med data
        Dim intBrukergruppe As Integer
        Dim datDatogruppe As Date
        ' Parse throws if the date or user group text cannot be parsed.
        datDatogruppe = Date.Parse(txtDato.Text)
        intBrukergruppe = Integer.Parse(txtBrukerGruppe.Text)
        Dim strValgt As String = txtValgt.Text

        Dim objTakstregisterDataSet As New TakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MDataTable
        Tbl_BehandlingsSerie_Takstregister_MTableAdapter1.Fill(objTakstregisterDataSet, datDatogruppe, intBrukergruppe)

        ' Laster opp listen med merknader
        For Each TakstregisterDataSetRow As TakstregisterDataSet.tbl_BehandlingsSerie_Takstregister_MRow In objTakstregisterDataSet.Rows
            Dim clbi As New CheckedListBoxItem
            If (Not TakstregisterDataSetRow.IsMTypeNull) Then
                clbi.Text = TakstregisterDataSetRow.MType
            End If
            If (Not TakstregisterDataSetRow.IsBeskrivelseNull) Then
                clbi.Description = TakstregisterDataSetRow.Beskrivelse
            End If
            ' Oppdater metoden her hvis den valgte merknadskoden endres til CHAR(4) eller byttreferanse
            clbi.Selected = ErValgt(strValgt, clbi.Text)
            chkMerknad.Items.Add(clbi, clbi.Selected)
            If (clbi.Selected) Then
                ' Selecting an item fires SelectedIndexChanged, which fills txtMerknad. The first
                ' checked item with a non-empty description therefore stays selected, while a
                ' checked item with an empty description lets a later checked item take the
                ' selection.
                If txtMerknad.TextLength = 0 Then
                    chkMerknad.SelectedIndex = chkMerknad.Items.Count - 1
                End If
            End If
        Next
    End Sub

    ' mekanisme for å lukke eller ikke lukke i tilfelle det har vært viktige endringer
    Private Sub Merknader_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancelling keeps the form open when the user picks Cancel in the save prompt.
        If Not KanFortsette() Then
            e.Cancel = True
        End If
    End Sub

    Private Function KanFortsette() As Boolean
        Dim result As DialogResult = DialogResult.No

        ' Without unsaved edits the form closes with no prompt. Answering No closes it and drops
        ' the edits.
        If (_dirty) Then
            result = MessageBox.Show("De siste endringene er ikke lagret. Ønsker du å lagre?", "Lagre endringer?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Select Case result
                Case Windows.Forms.DialogResult.No
                    Return True
                Case Windows.Forms.DialogResult.Cancel
                    Return False
                Case Windows.Forms.DialogResult.Yes
                    ' Reached from cmdLukk as well; cmdLukk then skips LukkSkjema(False, "") after
                    ' LukkSkjema(True, ...) has been raised here.
                    Return LagreEndringer()
            End Select
        End If

        Return True
    End Function
End Class
