''' <summary>
''' Edits this machine's backup settings rows in the shared Variabler.USBInstillinger dataset. On
''' load it reloads the settings, sets column defaults and filters the binding source to rows whose
''' Maskinnavn matches this machine. The folder buttons store the backup path relative to
''' ArbeidsStasjon. Saving commits the edit, offers to create the backup folder, then persists the
''' dataset. A dirty flag, set by row additions and item changes, decides whether closing asks to
''' save.
''' </summary>
Public Class USBInst

#Region ":=:Klasse variabler"

  ''' <summary>
  ''' Cleared after load and save, set by the binding source events, read only when the form closes.
  ''' </summary>
  Private _dirty As Boolean = False

#End Region


#Region ":::Hendelser"

  Private Sub btnAlraVioKatalog_Click(sender As Object, e As EventArgs) Handles btnAlraVioKatalog.Click
    Dim katalog As String = txtAlraVioKatalog.Text.Trim
    If katalog.Length = 0 Then
      ' With an empty box the dialog opens at a default install folder.
      katalog = "C:\AlraVio Terapeut"
    End If
    If katalog.Length <> 0 Then
      FolderBrowserDialog1.SelectedPath = katalog
    End If
    FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
    FolderBrowserDialog1.Description = "Vennligst angi hvor AlraVio er installert."
    ' The dialog result is not checked; on Cancel SelectedPath keeps the preset value, so the text
    ' box receives that folder.
    FolderBrowserDialog1.ShowDialog()

    txtAlraVioKatalog.Text = FolderBrowserDialog1.SelectedPath
  End Sub

  Private Sub btnBackuplokasjon_Click(sender As Object, e As EventArgs) Handles btnBackuplokasjon.Click
    Dim katalog As String = txtBackupLokasjon.Text.Trim
    If katalog.Length = 0 Then
      katalog = "AlraVio Backup"
      txtBackupLokasjon.Text = katalog
    End If
    If katalog.Length <> 0 Then
      ' ArbeidsStasjon is joined with no separator, so it must already end in a way that forms a
      ' valid path.
      katalog = Variabler.USBInstillinger.ArbeidsStasjon & katalog
      FolderBrowserDialog1.SelectedPath = katalog
    End If
    FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
    FolderBrowserDialog1.Description = "Vennligst angi hvor sikkerhetskopiene skal legges."
    FolderBrowserDialog1.ShowDialog()

    ' Only the part after ArbeidsStasjon is stored; Replace removes every occurrence, and a folder
    ' outside ArbeidsStasjon stays a full path.
    txtBackupLokasjon.Text = Replace(FolderBrowserDialog1.SelectedPath, Variabler.USBInstillinger.ArbeidsStasjon, "")
  End Sub

  ''' <summary>
  ''' Når man lukker formen med endringer som ikke er lagret
  ''' </summary>
  Private Sub USBInst_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    If _dirty Then
      Select Case MessageBox.Show("Ønsker du å lagre de siste endringene først?",
                    "Lagre før lukking?",
                    MessageBoxButtons.YesNoCancel,
                    MessageBoxIcon.Question,
                    MessageBoxDefaultButton.Button1)
        Case Windows.Forms.DialogResult.Cancel
          e.Cancel = True
        Case Windows.Forms.DialogResult.No
          e.Cancel = False
        Case Windows.Forms.DialogResult.Yes
          ' The form closes after saving even if folder creation was declined or failed.
          btnLagre_Click(sender, e)
          e.Cancel = False
      End Select
    End If
  End Sub


  Private Sub USBInst_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' Sjekk om vi har lokal instillinger
    Dim maskinnavn As String = Variabler.Maskin.Navn

    Variabler.USBInstillinger.LastInstillinger()

    ' Sett standard verdier
    Variabler.USBInstillinger.ds.PinneInstillinger.Columns("Backuplokasjon").DefaultValue = "AlraVio"
    ' These defaults fill rows created by btnNy, so a new row is tied to this machine.
    Variabler.USBInstillinger.ds.PinneInstillinger.Columns("Datobane").DefaultValue = True
    Variabler.USBInstillinger.ds.PinneInstillinger.Columns("Maskinnavn").DefaultValue = maskinnavn
    Variabler.USBInstillinger.ds.PinneInstillinger.Columns("Beskrivelse").DefaultValue = My.Settings.SikkerhetskopiNavn

    ' Synkroniserer tabellen
    BindingSource1.Filter = "Maskinnavn='" & Replace(maskinnavn, "'", "''") & "'"
    BindingSource1.DataSource = Variabler.USBInstillinger.ds

    ' Binding can raise CurrentItemChanged during load, so the flag is reset afterwards.
    _dirty = False

  End Sub

  ''' <summary>
  ''' Opprett ny rad
  ''' </summary>
  Private Sub btnNy_Click(sender As Object, e As EventArgs) Handles btnNy.Click
    BindingSource1.AddNew()
  End Sub

  Private Sub btnLagre_Click(sender As Object, e As EventArgs) Handles btnLagre.Click
    ' Pushes pending control values into the current row before the folder check and save read
    ' them.
    BindingSource1.EndEdit()
    ' The settings are saved whatever the folder check's outcome.
    SjekkBackuplokasjon()

    Variabler.USBInstillinger.LagreInstillinger()
    _dirty = False
  End Sub

  Private Sub SjekkBackuplokasjon()
    If txtBackupLokasjon.Text.Length = 0 Then Return

    Dim beskrivelse As String
    Dim sikkerhetskopiKatalog As String
    Dim fulltKatalog As String

    sikkerhetskopiKatalog = txtBackupLokasjon.Text.Trim
    ' Catches a box holding only spaces, which passed the untrimmed check above.
    If sikkerhetskopiKatalog.Length = 0 Then Return
    beskrivelse = txtBeskrivelse.Text.Trim

    ' Legg til arbeidsstasjon
    sikkerhetskopiKatalog = Variabler.USBInstillinger.ArbeidsStasjon & sikkerhetskopiKatalog
    ' Example: ArbeidsStasjon & "AlraVio Backup" & "\" & "Hjemme". If Beskrivelse is empty, the
    ' path ends in "\" and the check and creation apply to the base folder itself.
    fulltKatalog = sikkerhetskopiKatalog & "\" & beskrivelse

    ' Errors are shown, not thrown, so btnLagre_Click still saves the settings.
    Try 'Vi håndtere alle feil pga ikke stabilitet
      ' Sjekk om katalog finnes
      If IO.Directory.Exists(fulltKatalog) Then Return

      ' Katalogen finnes ikke, spørre om å lage den
      If MessageBox.Show("Sikkerhetskopi katalog finnes ikke. Ønsker du å opprette denne (" & fulltKatalog & ")?",
                         "Opprette sikkerhetskopi katalog?",
                         MessageBoxButtons.YesNo,
                         MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

        ' CreateDirectory also creates any missing parent folders.
        IO.Directory.CreateDirectory(fulltKatalog)
        Return
      End If

    Catch ex As Exception
      MessageBox.Show("Feil i rutinen SjekkBackuplokasjon." & vbNewLine & ex.Message, "Feil", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub btnLukk_Click(sender As Object, e As EventArgs) Handles btnLukk.Click
    Me.Close()
  End Sub

  Private Sub BindingSource1_AddingNew(sender As Object, e As System.ComponentModel.AddingNewEventArgs) Handles BindingSource1.AddingNew
    ' A new row counts as an unsaved change even if left empty.
    _dirty = True
  End Sub

  Private Sub BindingSource1_CurrentItemChanged(sender As Object, e As EventArgs) Handles BindingSource1.CurrentItemChanged
    _dirty = True
  End Sub

#End Region

End Class
