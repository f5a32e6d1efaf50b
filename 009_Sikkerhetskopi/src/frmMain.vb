' Main window of a backup and restore tool. It lists the machine's drives and shows a grid of
' earlier backups, either from the local history beside the program or from a settings file on the
' chosen drive. From that it fills the backup and restore paths and runs either job. The
' form-level _konfiguarsjon holds the state that load, backup, restore and "open folder" share,
' and BindingSource1 is re-pointed between the two histories as the drive selection changes. A
' polling drive detector rebuilds the drive list, passing its event through Invoke when it arrives
' off the UI thread.
Imports System.IO

Public Class frmMain

    ''' <summary>
    ''' Created and started at the end of Main_Load; its DetectEvent is handled below and only
    ''' rebuilds the drive list.
    ''' </summary>
    WithEvents DriveAddedOrRemovedEvent As Drives.Events.DetectRemovableDevices
    ''' <summary>
    ''' Shared by load, backup, restore and the open-folder button: backup fills
    ''' SikkerhetskopiBaneTotal, which the open-folder button and the next restore path then read.
    ''' </summary>
    Dim _konfiguarsjon As New Felles.tpeKonfigurasjon

    ''' <summary>
    ''' Order matters: ErInstillingerOppdatert must seed My.Settings before the two text boxes are
    ''' filled from it further down, or a first start shows empty paths.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sjekker om vi har instillinger
        ErInstillingerOppdatert()

        'Hent inn de forskjellige stasjonene
        HentInnStasjoner()

        'Vis riktig modusvisning
        VisModus()


        ' Set before hentKonfigurasjon and hentInnDatafil, both of which receive the configuration
        ' or this path.
        _konfiguarsjon.Programbane = Variabler.Maskin.GjeldendeKatalog

        ' The local history is the one beside the program. Unless a stick's settings were chosen at start, backups are recorded there.
        If Not Variabler.USBInstillinger.BrukUSBInstillinger Then Variabler.USBInstillinger.BrukProgrammetsKatalog()
        ' The loaded dataset is kept in InstillingerDS1, which the "Forrige instilling" entry and
        ' the no-settings-file fallback rebind the grid to.
        Variabler.USBInstillinger.LastLokal()
        InstillingerDS1 = Variabler.USBInstillinger.Lokal
        BindingSource1.DataSource = InstillingerDS1
        ' Mono drops a BindingSource's Sort when its DataSource is set again, so it is set after each assignment.
        BindingSource1.Sort = "Dato DESC"

        ' The flag is cleared only around the hentKonfigurasjon call and then restored, so that
        ' call runs with stick settings off while the rest of the session keeps the choice made at
        ' start.
        Dim _BrukUsbInstillinger As Boolean = Variabler.USBInstillinger.BrukUSBInstillinger
        Variabler.USBInstillinger.BrukUSBInstillinger = False
        hentKonfigurasjon(_konfiguarsjon)
        Variabler.USBInstillinger.BrukUSBInstillinger = _BrukUsbInstillinger


        ' Tab 1 is the tab also shown after a history row is picked for restore; tab 0 is the
        ' default.
        If _konfiguarsjon.VisGjenoppretting Then
            TabControl1.SelectedIndex = 1
        Else
            TabControl1.SelectedIndex = 0
        End If

        ' Sett datafilen
        _konfiguarsjon.DataFil = hentInnDatafil(_konfiguarsjon.Programbane)

        ' Hent inn tilgjengelige gjenoppretningsfiler
        txtGjenopprett.Text = My.Settings.SisteGjenopprettingsBane

        ' Sett inn sikkerhetskopifil
        txtSikkerhetskopi.Text = My.Settings.SisteSikkerhetskopiBane

        ' Vent på for eksterne enheter
        DriveAddedOrRemovedEvent = New Drives.Events.DetectRemovableDevices
        ' Polls every 2000 ms; an event fires when a drive appears or disappears between checks.
        DriveAddedOrRemovedEvent.MillisecBetweenCheck = 2000
        DriveAddedOrRemovedEvent.StartDetection()
    End Sub

    ''' <summary>
    ''' When raised on another thread, the handler re-invokes itself through SetCallback with
    ''' Invoke, which waits for the UI thread; that second pass takes the Else branch, so the
    ''' ListView is only touched on the UI thread.
    ''' </summary>
    Private Sub EventFromDriveAddedOrRemoved(ByVal sender As Object, ByVal e As Drives.Events.DetectEventArgs)
        If Me.InvokeRequired Then
            Dim d As New SetCallback(AddressOf EventFromDriveAddedOrRemoved)
            Me.Invoke(d, New Object() {sender, e})
        Else
            HentInnStasjoner()
        End If
    End Sub

    Private Sub DriveAddedOrRemovedEvent_DetectEvent(ByVal sender As Object, ByVal e As Sikkerhetskopi.Drives.Events.DetectEventArgs) Handles DriveAddedOrRemovedEvent.DetectEvent
        Call EventFromDriveAddedOrRemoved(sender, e)
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch. The pseudo-entry "Forrige instilling" is always first and
    ''' selected, so a selection exists after every refresh. Each real item's key is the drive's
    ''' root path, e.g. "E:\", which HentData and the click handler read back through Name.
    ''' </summary>
    Private Sub HentInnStasjoner()
        ListViewEnheter.Items.Clear()

        ListViewEnheter.Items.Add("Forrige instilling", "Forrige instilling", 8)
        ListViewEnheter.Items(0).Selected = True

        For Each kode As String In Variabler.Maskin.GetDriveLetters
            ' A failure on one drive shows its message and the loop goes on to the next drive.
            Try
                Dim di As New DriveInfo(kode)

                ' I tilfelle enheten ikke er tom
                If di.IsReady Then
                    ' Legg til ikonet ut fra hvilken type stasjon
                    Dim imageIndex As Integer = 0
                    ' Removable drives and NoRootDirectory share image 0; Case Else catches
                    ' DriveType.Unknown and gets image 5.
                    Select Case di.DriveType
                        Case DriveType.CDRom  'CD Rom
                            imageIndex = 2
                        Case DriveType.Fixed  'Hvilken som helst disk.
                            imageIndex = 4
                        Case DriveType.Network
                            imageIndex = 7
                        Case DriveType.NoRootDirectory 'Not valid
                            imageIndex = 0
                        Case DriveType.Ram
                            imageIndex = 6
                        Case DriveType.Removable
                            imageIndex = 0
                        Case Else
                            imageIndex = 5
                    End Select


                    Dim _Name As String = di.RootDirectory.FullName
                    Dim VolumeLabel As String = di.VolumeLabel
                    ' Key is the root path, text is label plus path, e.g. label "DATA" on "E:\"
                    ' shows "DATA (E:\)".
                    ListViewEnheter.Items.Add(_Name, VolumeLabel & " (" & _Name & ")", imageIndex)

                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' When the selected drive has a settings file, its history is loaded and bound. The combo then
    ''' gets each distinct description, and the one equal to SikkerhetskopiNavn is preselected and
    ''' used as the grid filter. Otherwise the local history is bound unfiltered and a default
    ''' backup folder is derived from the drive. In both cases the backup box becomes folder plus
    ''' SikkerhetskopiNavn and the restore box is cleared.
    ''' </summary>
    Private Sub HentData()
        ' Cleared first so a description from the previously selected drive does not remain when
        ' the new drive has none.
        ComboBoxSkopiSett.Items.Clear()
        ComboBoxSkopiSett.SelectedItem = Nothing
        ComboBoxSkopiSett.Text = ""
        Dim _Beskrivelse As String = ""
        Dim _Sikkerhetskopi As String = ""

        With ListViewEnheter
            ' SelectedItems(0) needs a selection; the only caller exits when none exists.
            If Variabler.USBInstillinger.EksistererInstillingsFil(.SelectedItems(0).Name) Then
                Variabler.USBInstillinger.LastInstillinger()

                For Each rad As Data.InstillingerDS.PinneHistorikkRow In Variabler.USBInstillinger.PinneHistorikk
                    If rad.IsBeskrivelseNull = False Then
                        _Beskrivelse = rad.Beskrivelse

                        ' Many history rows share a description, so Contains keeps each
                        ' description once in the combo.
                        If Not ComboBoxSkopiSett.Items.Contains(_Beskrivelse) Then
                            Dim _index = ComboBoxSkopiSett.Items.Add(_Beskrivelse)

                            If _Beskrivelse = My.Settings.SikkerhetskopiNavn Then
                                ComboBoxSkopiSett.SelectedIndex = _index
                                ' Doubling single quotes keeps the filter expression valid, e.g.
                                ' O'Neil becomes 'O''Neil'.
                                BindingSource1.Filter = "Beskrivelse='" & Replace(_Beskrivelse, "'", "''") & "'"
                            End If
                        End If

                    End If
                Next

                BindingSource1.DataSource = Variabler.USBInstillinger.PinneHistorikk
                BindingSource1.Sort = "Dato DESC"
                ' Plain concatenation, e.g. a working folder "E:\" gives "E:\Backup\".
                _Sikkerhetskopi = Variabler.USBInstillinger.ArbeidsKatalog & "Backup" & "\"
            Else
                Variabler.USBInstillinger.BrukProgrammetsKatalog()
                ' Binding a table above clears DataMember, so the history's table is bound itself.
                BindingSource1.DataSource = InstillingerDS1.PinneHistorikk
                BindingSource1.Sort = "Dato DESC"
                BindingSource1.Filter = ""

                ' On the program's own drive the backup goes under the program folder. Any other
                ' drive gets a folder off its root, e.g. "E:\" gives "E:\AlraVio\".
                If Variabler.Maskin.GjeldendeStasjon = .SelectedItems(0).Name Then
                    ' E.g. a program folder "C:\Prog" gives "C:\Prog\Backup\".
                    _Sikkerhetskopi = Variabler.Maskin.GjeldendeKatalog & "\Backup\"
                Else
                    _Sikkerhetskopi = .SelectedItems(0).Name & "AlraVio\"
                End If
            End If

        End With

        ' E.g. folder "E:\AlraVio\" with name "Data" gives "E:\AlraVio\Data".
        txtSikkerhetskopi.Text = _Sikkerhetskopi & My.Settings.SikkerhetskopiNavn
        txtGjenopprett.Text = ""
    End Sub

    ''' <summary>
    ''' Handles both Click and DoubleClick, so a single click loads the drive and a double click
    ''' runs this twice.
    ''' </summary>
    Private Sub ListViewEnheter_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewEnheter.DoubleClick, ListViewEnheter.Click
        If ListViewEnheter.SelectedItems.Count = 0 Then Exit Sub
        ' Mono's grid keeps the current row's index when its list is replaced and throws where the new list is shorter.
        BindingSource1.Position = 0

        ' The pseudo-entry restores the last used paths from My.Settings and shows the unfiltered
        ' local history; a real drive goes through HentData.
        If ListViewEnheter.SelectedItems(0).Name = "Forrige instilling" Then
            TabControl1.SelectedIndex = 0
            txtGjenopprett.Text = My.Settings.SisteGjenopprettingsBane
            txtSikkerhetskopi.Text = My.Settings.SisteSikkerhetskopiBane
            Variabler.USBInstillinger.BrukProgrammetsKatalog()
            BindingSource1.DataSource = InstillingerDS1.PinneHistorikk
            BindingSource1.Sort = "Dato DESC"
            BindingSource1.Filter = ""
        Else
            TabControl1.SelectedIndex = 0
            HentData()
        End If
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Text "Gjenopprettet" is shown as image 2 and any other value as image 3.
        If DataGridView1.Columns(e.ColumnIndex).Name = "valgt" Then
            If e.Value = "Gjenopprettet" Then
                e.Value = ImageList2.Images(2)
            Else
                e.Value = ImageList2.Images(3)
            End If
        End If
    End Sub


    Private Sub ComboBoxSkopiSett_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSkopiSett.SelectedValueChanged
        ' Filters the grid to the chosen description, with quotes doubled as in HentData.
        Dim Beskrivelse As String = CType(sender, ComboBox).SelectedItem
        BindingSource1.Filter = "Beskrivelse='" & Replace(Beskrivelse, "'", "''") & "'"
    End Sub

    Private Sub OmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' The drive list is rebuilt after the dialog closes, which also reselects the pseudo-entry.
    ''' </summary>
    Private Sub InstillingerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Instillinger.ShowDialog()
        HentInnStasjoner()
    End Sub

    Private Sub ToolStripButtonModus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonModus.Click
        ' The setting is flipped and saved before VisModus, which reads it to choose the layout.
        My.Settings.ErAvansertModus = Not My.Settings.ErAvansertModus
        My.Settings.Save()
        VisModus()
    End Sub

    ''' <summary>
    ''' Advanced mode shows both side panels and simple mode collapses them; the button text names
    ''' the mode it switches to. Stored sizes are raised to a minimum of 750x450 (advanced) or
    ''' 600x350 (simple) and saved back, e.g. a stored simple width of 500 becomes 600 for good.
    ''' </summary>
    Private Sub VisModus()
        If My.Settings.ErAvansertModus Then
            ToolStripButtonModus.Text = "Enkel"
            ToolStripButtonModus.Image = ImageList2.Images(6)
            SplitContainer1.Panel1Collapsed = False
            SplitContainer2.Panel2Collapsed = False

            If My.Settings.AvansertSizeHeight < 450 Then
                My.Settings.AvansertSizeHeight = 450
            End If
            If My.Settings.AvansertSizeWidth < 750 Then
                My.Settings.AvansertSizeWidth = 750
            End If

            My.Settings.Save()

            Dim newSize As New Size
            newSize.Width = My.Settings.AvansertSizeWidth
            newSize.Height = My.Settings.AvansertSizeHeight
            Me.Size = newSize
        Else
            ToolStripButtonModus.Text = "Avansert"
            ToolStripButtonModus.Image = ImageList2.Images(5)
            SplitContainer1.Panel1Collapsed = True
            SplitContainer2.Panel2Collapsed = True

            If My.Settings.EnkelSizeHeight < 350 Then
                My.Settings.EnkelSizeHeight = 350
            End If
            If My.Settings.EnkelSizeWidth < 600 Then
                My.Settings.EnkelSizeWidth = 600
            End If

            My.Settings.Save()


            Dim newSize As New Size
            newSize.Width = My.Settings.EnkelSizeWidth
            newSize.Height = My.Settings.EnkelSizeHeight
            Me.Size = newSize
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex -1 is the header row, which has no history row behind it.
        If e.RowIndex = -1 Then Exit Sub
        If DataGridView1.Columns(e.ColumnIndex).Name = "velg" Then

            ' Current is read late-bound; its row property gives the typed history row whose
            ' Lokasjon is used.
            Dim Switch As Data.InstillingerDS.PinneHistorikkRow = BindingSource1.Current.row

            If (Switch Is Nothing) Then
                Exit Sub
            End If

            If Switch.IsLokasjonNull Then Exit Sub

            Dim Gjennopprettingsbane As String
            ' The restore path is the working drive joined with the row's stored location, e.g.
            ' "E:\" and "AlraVio\Data" give "E:\AlraVio\Data".
            Gjennopprettingsbane = Variabler.USBInstillinger.ArbeidsStasjon & Switch.Lokasjon

            txtGjenopprett.Text = Gjennopprettingsbane
            TabControl1.SelectedIndex = 1
        End If

    End Sub

    ''' <summary>
    ''' Runs its body once per settings store. It reads the configuration from the program folder,
    ''' copies its backup path and restore file into My.Settings, and sets the persisted flag so
    ''' later starts exit at once.
    ''' </summary>
    Private Sub ErInstillingerOppdatert()
        If My.Settings.ErInstillingerOppdatert Then Exit Sub

        Dim _konfiguarsjon As New Felles.tpeKonfigurasjon
        _konfiguarsjon.Programbane = Variabler.Maskin.GjeldendeKatalog
        Felles.hentKonfigurasjon(_konfiguarsjon)
        My.Settings.SisteSikkerhetskopiBane = _konfiguarsjon.SikkerhetskopiBane
        My.Settings.SisteGjenopprettingsBane = _konfiguarsjon.GjennopprettingsFil
        My.Settings.ErInstillingerOppdatert = True
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The dialog opens at the current text; Cancel leaves the box unchanged, and any exception is
    ''' shown instead of propagating.
    ''' </summary>
    Private Sub btnBlaGjennomSikkerhetskopi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlaGjennomSikkerhetskopi.Click
        Dim Description As String = "Bestem plassering av sikkerhetskopien"
        Dim SelectedPath As String = txtSikkerhetskopi.Text

        Try

            FolderBrowserDialog1.Description = Description
            FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
            FolderBrowserDialog1.SelectedPath = SelectedPath

            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtSikkerhetskopi.Text = FolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Feil")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the backup browser, but fills the restore box.
    ''' </summary>
    Private Sub btnBlaGjennomGjenopprett_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlaGjennomGjenopprett.Click
        Dim Description As String = "Hvor ligger sikkerhetskopien?"
        Dim SelectedPath As String = txtGjenopprett.Text

        Try

            FolderBrowserDialog1.Description = Description
            FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer

            FolderBrowserDialog1.SelectedPath = SelectedPath

            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtGjenopprett.Text = FolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Feil")
        End Try
    End Sub

    ''' <summary>
    ''' SikkerhetskopiBaneTotal is the folder written by the last successful backup, with its date
    ''' or new folder, since this button is only made visible after one.
    ''' </summary>
    Private Sub btnOpenFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenFolder.Click
        Try
            ' Failure to start Explorer is reported in a message box.
            System.Diagnostics.Process.Start("explorer.exe", _konfiguarsjon.SikkerhetskopiBaneTotal)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the path and options into the shared configuration and runs the backup synchronously
    ''' on the UI thread, so the wait cursor and status label are the only feedback until it
    ''' returns. Both branches restore the cursor and hide the label.
    ''' </summary>
    Private Sub btnLagKopi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLagKopi.Click
        ' Hent inn valgbar bane
        _konfiguarsjon.SikkerhetskopiBane = txtSikkerhetskopi.Text

        ' Hent inn instillinger for datobane
        _konfiguarsjon.DatoBane = chkDatoBane.Checked
        ' Comes from a persisted setting rather than a control on this form.
        _konfiguarsjon.NyUnikBane = My.Settings.LagNyMappe

        ToolStripStatusLabelJobber.Visible = True
        Me.Cursor = Cursors.WaitCursor

        If SikkerhetskopierData(_konfiguarsjon) Then
            ToolStripStatusLabelJobber.Visible = False
            Me.Cursor = Cursors.Default

            MsgBox("Sikkerhetskopering ferdig.", MsgBoxStyle.Information, "Ferdig")
            ' Marked as a backup, not a restore, before the configuration is saved.
            _konfiguarsjon.ErGjenopprettet = False
            LagreKonfigurasjon(_konfiguarsjon)

            btnOpenFolder.Visible = True

            ' Lagre den siste bane som er brukt
            My.Settings.SisteSikkerhetskopiBane = txtSikkerhetskopi.Text
            ' The restore path defaults to the folder just written, so a following restore points
            ' at this backup.
            My.Settings.SisteGjenopprettingsBane = _konfiguarsjon.SikkerhetskopiBaneTotal
            My.Settings.Save()
        Else
            ToolStripStatusLabelJobber.Visible = False
            Me.Cursor = Cursors.Default
            MsgBox("Data ikke sikkerhetskopiert.", MsgBoxStyle.Critical, "Ikke sikkerhetskopiert")
        End If
    End Sub


#Region "Gjenopprettig av data"

    ''' <summary>
    ''' Mirrors the backup handler: on success the configuration is saved marked as a restore, and
    ''' only the restore path is remembered.
    ''' </summary>
    Private Sub btnGjenopprettData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGjenopprettData.Click
        _konfiguarsjon.GjennopprettingsFil = txtGjenopprett.Text

        ToolStripStatusLabelJobber.Visible = True
        Me.Cursor = Cursors.WaitCursor

        If GjenopprettData(_konfiguarsjon) Then
            ToolStripStatusLabelJobber.Visible = False
            Me.Cursor = Cursors.Default

            MsgBox("Gjenoppretting ferdig.", MsgBoxStyle.Information, "Ferdig")
            _konfiguarsjon.ErGjenopprettet = True
            LagreKonfigurasjon(_konfiguarsjon)

            ' Lagre den siste bane som er brukt
            My.Settings.SisteGjenopprettingsBane = txtGjenopprett.Text
            My.Settings.Save()
        Else
            ToolStripStatusLabelJobber.Visible = False
            Me.Cursor = Cursors.Default

            MsgBox("Data ikke gjenopprettet.", MsgBoxStyle.Critical, "Ikke gjenopprettet")
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Signature matches EventFromDriveAddedOrRemoved so the method can be wrapped and passed to
    ''' Invoke.
    ''' </summary>
    Public Delegate Sub SetCallback(ByVal sender As Object, ByVal e As Drives.Events.DetectEventArgs)
End Class
