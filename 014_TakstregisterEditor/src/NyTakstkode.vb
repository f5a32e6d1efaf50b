' Lets the user create or edit one fee-code row in tbl_BehandlingsSerie_Takstregister, keyed by
' code, valid-from date and user group. LoadData fills the controls from an existing row. Edits
' set the shared _dirty flag through SkjulLagretMelding. LagreEndringer validates the inputs, then
' either overwrites the row for the same code, date and My.Settings.Brukertype or inserts a new
' one, and raises DataLagret. KanFortsette runs before closing and before starting a new code, and
' offers to save unsaved changes. Remark groups are picked in a Merknader form, which reports its
' choice back through LukkSkjema.
Imports Telerik.WinControls.UI

Public Class NyTakstkode

    ''' <summary>
    ''' Raised only after a successful save. It carries the date with the time part removed, which
    ''' is the date used as the key.
    ''' </summary>
    Public Event DataLagret(ByVal _dato As Date)

    ''' <summary>
    ''' Declared WithEvents so that frmMerknader_LukkSkjema receives LukkSkjema. Each button click
    ''' replaces it, so only the most recent Merknader instance is wired to this form.
    ''' </summary>
    Private WithEvents frmMerknader As Merknader 'Oct 2007

    ''' <summary>
    ''' True once a tracked control changes after a load, reset or save. KanFortsette reads it to
    ''' decide whether to ask about saving.
    ''' </summary>
    Private _dirty As Boolean = False
    Private _bRediger As Boolean = False


    ''' <summary>
    ''' Shared handler that hides the "saved" label and marks the form dirty. txtMerknadsgrupper is
    ''' not in this list, so only the LukkSkjema handler marks remark-group changes dirty.
    ''' </summary>
    Private Sub SkjulLagretMelding(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtTakstkode.TextChanged, txtBeskrivelse.TextChanged, txtEgenandel.TextChanged _
    , txtReffusjon.TextChanged, txtHonorar.TextChanged, txtTid.TextChanged, _
    txtGyldigFra.TextChanged, txtUgyldingeKomb.TextChanged, txtGyldigeKomb.TextChanged, _
    txtKreverTakstkoder.TextChanged, txtFullBeskrivelse.TextChanged, txtRep.TextChanged, _
    chkIkkeHelfo.CheckStateChanged, chkKunEnGangPrHenvisning.CheckStateChanged
        lblLagreMelding.Visible = False
        _dirty = True

    End Sub


    ''' <summary>
    ''' Switches the form to edit mode and loads the first row matching code, date and user group.
    ''' The caller's _brukergruppe is used here, whereas saving uses My.Settings.Brukertype.
    ''' </summary>
    Public Sub LoadData(ByVal _takstkode As String, ByVal _dato As Date, ByVal _brukergruppe As Integer)
        Me.Text = "Rediger takstkode"
        _bRediger = True


        Dim TakstTabell As TakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterDataTable = New TakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterDataTable
        Dim TakstTableAdapter As TakstregisterEditor.TakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_TakstregisterTableAdapter = New TakstregisterEditor.TakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_TakstregisterTableAdapter
        Dim TakstRad As TakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterRow


        TakstTableAdapter.FillByKodeOgDato(TakstTabell, _takstkode, _dato, _brukergruppe)
        ' With no matching row, the method returns after setting only the title and _bRediger, so
        ' the controls keep their earlier values and _dirty is unchanged.
        If TakstTabell.Rows.Count = 0 Then Exit Sub


        ' The valid-from control takes the requested date, not a value from the row.
        txtGyldigFra.Value = _dato
        TakstRad = TakstTabell.Rows(0)
        txtTakstkode.Text = TakstRad.Takstkode
        ' Each nullable text column is cleared first and assigned only when not null, because
        ' reading a null column on a typed row throws.
        txtBeskrivelse.Text = ""
        If TakstRad.IsTakst_beskrivelseNull = False Then txtBeskrivelse.Text = TakstRad.Takst_beskrivelse
        ' These columns are read without a null check.
        txtEgenandel.Value = TakstRad.Tillegg
        txtTid.Value = TakstRad.Minutter
        txtHonorar.Value = TakstRad.HonorarTakst
        txtReffusjon.Value = TakstRad.ReffusjonsTakst
        chkIkkeHelfo.Checked = TakstRad.IkkeHelfo   'sep 2007

        'Nye felt  Apr 2007
        txtMerknadsgrupper.Text = ""
        If TakstRad.IsMerknadNull = False Then txtMerknadsgrupper.Text = TakstRad.Merknad '23.05.08


        txtUgyldingeKomb.Text = ""
        If TakstRad.IsUgyldigNull = False Then txtUgyldingeKomb.Text = TakstRad.Ugyldig

        txtGyldigeKomb.Text = ""
        If TakstRad.IsGyldigNull = False Then txtGyldigeKomb.Text = TakstRad.Gyldig

        txtKreverTakstkoder.Text = ""
        If TakstRad.IsKreverNull = False Then txtKreverTakstkoder.Text = TakstRad.Krever

        txtFullBeskrivelse.Text = ""
        If TakstRad.IsFullBeskrivelseNull = False Then txtFullBeskrivelse.Text = TakstRad.FullBeskrivelse

        ' A null Repitisjon shows as 0. A null SerieRepitisjon below leaves the box unchecked.
        txtRep.Value = 0
        If TakstRad.IsRepitisjonNull = False Then txtRep.Value = TakstRad.Repitisjon

        chkKunEnGangPrHenvisning.Checked = False
        If TakstRad.IsSerieRepitisjonNull = False Then chkKunEnGangPrHenvisning.Checked = TakstRad.SerieRepitisjon
        'END Nye felt  Apr 2007

        lblLagreMelding.Visible = False
        ' Cleared here because the assignments above fired SkjulLagretMelding and set _dirty.
        _dirty = False
        txtTakstkode.Focus()

    End Sub

    Private Sub cmdLagre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLagre.Click
        LagreEndringer()
    End Sub

    Private Sub cmdLukk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLukk.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Returns True when nothing is unsaved or the user answers No, and False on Cancel. On Yes it
    ''' returns whatever LagreEndringer returns, so a failed validation or a refused overwrite keeps
    ''' the user on the form.
    ''' </summary>
    Private Function KanFortsette() As Boolean
        If _dirty Then
            Select Case MessageBox.Show("De siste endringene er ikke lagret. Ønsker du å lagre?" _
                            , "Lagre endringer?" _
                            , MessageBoxButtons.YesNoCancel _
                            , MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.No
                    Return True
                Case Windows.Forms.DialogResult.Cancel
                    Return False
                Case Windows.Forms.DialogResult.Yes
                    If LagreEndringer() = True Then
                        Return True
                    Else
                        Return False
                    End If
            End Select
        End If

        Return True

    End Function

    Private Sub NyTakstkode_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Blocks the close whenever the user cancels or the save fails.
        If KanFortsette() = False Then e.Cancel = True

    End Sub

    ''' <summary>
    ''' Reads every control, then checks the rules in order and stops at the first failure with a
    ''' message and False. The code must be 1 to 7 characters and the description 1 to 50. The four
    ''' combination and remark texts may have at most 255 characters, and repetitions must not be
    ''' negative. For example, an 8-character code is rejected before anything else is checked.
    ''' </summary>
    Private Function LagreEndringer() As Boolean
        Dim _takstkode As String = txtTakstkode.Text
        Dim _beskrivelse As String = txtBeskrivelse.Text
        Dim _dato As Date = txtGyldigFra.Value
        Dim _honorar As Decimal = txtHonorar.Value
        Dim _reffusjon As Decimal = txtReffusjon.Value
        Dim _egenandel As Decimal = txtEgenandel.Value
        ' CInt on a Decimal rounds to even, so 2.5 becomes 2 and 3.5 becomes 4.
        Dim _minutter As Integer = CInt(txtTid.Value)
        Dim _ikkehelfo As Boolean = chkIkkeHelfo.Checked 'Sep 2007

        'Nye felt  Apr 2007
        Dim _merknadsGrupper As String = txtMerknadsgrupper.Text 'Okt 2007

        Dim _ugyldigKombinasjon As String = txtUgyldingeKomb.Text
        Dim _gyldigKombinasjoner As String = txtGyldigeKomb.Text
        Dim _repitisjoner As Integer = CInt(txtRep.Value)
        Dim _kunEnGangPrHenvisning As Boolean = chkKunEnGangPrHenvisning.Checked
        Dim _kreverTakstkode As String = txtKreverTakstkoder.Text
        Dim _full_beskrivelse As String = txtFullBeskrivelse.Text
        'END Nye felt  Apr 2007


        If _takstkode.Length = 0 Or _takstkode.Length > 7 Then
            MessageBox.Show("Takstkode feltet har feil verdi.", "Feil i data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        If _beskrivelse.Length = 0 Or _beskrivelse.Length > 50 Then
            MessageBox.Show("Takstbeskrivelse feltet har feil verdi.", "Feil i data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' Drops the time of day so the date matches stored keys. A value of 14:30 on some day
        ' becomes midnight of that day.
        _dato = New Date(_dato.Year, _dato.Month, _dato.Day)

        'Nye felt  Apr 2007
        '------------------
        'Merknads grupper
        If _merknadsGrupper.Length > 255 Then
            MessageBox.Show("Merknads grupper har for mange tegn.", "Feil i data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        'Ugyldige kombinasjoner
        If _ugyldigKombinasjon.Length > 255 Then
            MessageBox.Show("Ugyldig kombinasjoner har for mange tegn.", "Feil i data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        'Gyldig kombinasjoner Synonymer
        If _gyldigKombinasjoner.Length > 255 Then
            MessageBox.Show("Gyldig kombinasjoner har for mange tegn.", "Feil i data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        'Krever takst for bruk
        If _kreverTakstkode.Length > 255 Then
            MessageBox.Show("Krever takst for bruk har for mange tegn.", "Feil i data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        'Repitisjoner
        If _repitisjoner < 0 Then
            MessageBox.Show("Verdien i Repitisjoner har feil verdi.", "Feil i data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        'END Nye felt  Apr 2007

        Dim _overskrive As Boolean = False

        Dim TakstTableAdapter As TakstregisterEditor.TakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_TakstregisterTableAdapter = New TakstregisterEditor.TakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_TakstregisterTableAdapter

        ' Any existing row for this code, date and settings user type triggers the prompt. No is
        ' the default button.
        If TakstTableAdapter.AntallTakstkoder(_takstkode, _dato, My.Settings.Brukertype) > 0 Then
            Dim s As Windows.Forms.DialogResult
            s = MessageBox.Show("Takstkoden for gjeldende dato eksisterer allerede. Ønsker du å skrive over denne?." _
                                , "Overskrive data?" _
                                , MessageBoxButtons.YesNo _
                                , MessageBoxIcon.Question _
                                , MessageBoxDefaultButton.Button2)

            If s = Windows.Forms.DialogResult.Yes Then
                _overskrive = True
            Else
                ' Declining leaves _dirty set and saves nothing.
                Return False
            End If

        End If

        If _overskrive Then
            Dim TakstTabell As TakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterDataTable
            Dim TakstRad As TakstregisterDataSet.tbl_BehandlingsSerie_TakstregisterRow
            ' Re-reads the matching row and overwrites every editable column on the first one.
            ' Update then writes only that row.
            TakstTabell = TakstTableAdapter.GetDataByKodeOgDato(_takstkode, _dato, My.Settings.Brukertype)
            TakstRad = TakstTabell.First
            With TakstRad
                .Takst_beskrivelse = _beskrivelse
                .HonorarTakst = _honorar
                .ReffusjonsTakst = _reffusjon
                .Tillegg = _egenandel
                .Minutter = _minutter
                'Legg merk til at følgende alle er skjult i det nye bildet:
                .Brukertype = My.Settings.Brukertype
                .IkkeHelfo = _ikkehelfo 'Sep 2007

                'Nye felt	Apr 2007
                .Merknad = _merknadsGrupper 'Okt 2007
                .Ugyldig = _ugyldigKombinasjon
                .Gyldig = _gyldigKombinasjoner
                .Repitisjon = _repitisjoner
                .SerieRepitisjon = _kunEnGangPrHenvisning
                .Krever = _kreverTakstkode
                .FullBeskrivelse = _full_beskrivelse
                'END Nye felt	Apr 2007

            End With
            TakstTableAdapter.Update(TakstRad)

        Else
            'lagre

            With TakstTableAdapter

                ' Arguments are positional and must follow the adapter's Insert parameter order.
                ' The literals 0, False and 0 fill columns this form has no control for.
                .Insert(_takstkode, _beskrivelse, _honorar, _reffusjon _
                        , _egenandel, _minutter, 0, False _
                        , _dato, 0, My.Settings.Brukertype, _ugyldigKombinasjon, _gyldigKombinasjoner, _merknadsGrupper _
                         , _repitisjoner, _kunEnGangPrHenvisning, _kreverTakstkode, _full_beskrivelse, _ikkehelfo)

            End With

        End If

        ' Reached after both the update and insert paths: the saved label is shown, dirty is
        ' cleared and listeners get the key date.
        lblLagreMelding.Visible = True
        _dirty = False
        RaiseEvent DataLagret(_dato)
        Return True

    End Function

    ''' <summary>
    ''' Asks about unsaved work first and does nothing if the user cancels. txtGyldigFra is not
    ''' reset, so a new code keeps the current date. _dirty is cleared last because clearing the
    ''' controls fired the change handlers.
    ''' </summary>
    Private Sub cmdNyKode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNyKode.Click
        If KanFortsette() = False Then Exit Sub

        txtTakstkode.Text = ""
        txtBeskrivelse.Text = ""
        txtEgenandel.Value = 0
        txtTid.Value = 0
        txtHonorar.Value = 0
        txtReffusjon.Value = 0
        chkIkkeHelfo.Checked = False    'Sep 2007


        'Nye felt  Apr 2007
        txtMerknadsgrupper.Text = "" 'Okt 2007

        txtUgyldingeKomb.Text = ""
        txtGyldigeKomb.Text = ""
        txtRep.Value = 0
        chkKunEnGangPrHenvisning.Checked = False
        txtKreverTakstkoder.Text = ""
        txtFullBeskrivelse.Text = ""
        'END Nye felt  Apr 2007

        lblLagreMelding.Visible = False
        _dirty = False
        txtTakstkode.Focus()
    End Sub

    Private Sub cmdMerknadsGrupper_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMerknadsGrupper.Click
        ' Every click creates a new non-modal Merknader form, which gets the date text, the user
        ' group chosen on the main form, and the current selection. Show keeps this form usable
        ' while it is open.
        frmMerknader = New Merknader
        frmMerknader.txtDato.Text = txtGyldigFra.Text

        frmMerknader.txtBrukerGruppe.Text = Takstregister.ToolStripComboBoxBrukergruppe.ComboBox.SelectedValue


        frmMerknader.txtValgt.Text = txtMerknadsgrupper.Text


        frmMerknader.Show()
    End Sub


    ''' <summary>
    ''' Copies the choice only when booLagre is True. It sets _dirty itself because
    ''' txtMerknadsgrupper has no change handler.
    ''' </summary>
    Private Sub frmMerknader_LukkSkjema(ByVal booLagre As Boolean, ByVal strValg As String) Handles frmMerknader.LukkSkjema
        If booLagre = True Then
            txtMerknadsgrupper.Text = strValg
            _dirty = True
        End If
    End Sub

End Class
