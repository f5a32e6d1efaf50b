' Lets the user pick a stored backup setting for this machine and a backup history entry, then
' records the choice in shared state and closes. LastData reloads settings and filters them by
' machine name and an optional configured description. It shows the first match's backup location,
' then filters and sorts the history and shows the current history entry's location. The history
' label's Tag holds "OK" only while the label shows a real path, and both restore enabling and the
' chosen restore file depend on that marker. When no setting matches, the settings dialog opens
' and LastData runs again.
Imports Sikkerhetskopi.Variabler
Imports Sikkerhetskopi.Data

Public Class USBHistorikk

    ''' <summary>
    ''' Starts True so the dialog opens on load even if LastData finds no match; LastData then sets
    ''' it from the filtered settings count.
    ''' </summary>
    Private _manglerInstillinger As Boolean = True

    Private Sub btnInstillinger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstillinger.Click
        USBInst.ShowDialog()
        ' Reloads after the dialog closes so edits made there appear and the missing-settings flag
        ' is recomputed.
        LastData()
    End Sub


    Private Sub USBHistorikk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears any choice left from an earlier showing; only the two action buttons set these
        ' again, so closing through Avbryt leaves them cleared.
        USBInstillinger.BrukUSBInstillinger = False
        USBINSTILLING = Nothing
        LastData()
        If _manglerInstillinger Then
            btnInstillinger_Click(sender, e)
            Exit Sub
        End If
    End Sub


    Private Sub LastData()
        USBInstillinger.LastInstillinger()

        lblSikkerhetskopiKatalog.Text = "ingen data registrert"

        ' Example: machine PC1 and configured name Kontor's give Maskinnavn='PC1' AND
        ' Beskrivelse='Kontor''s'. An empty configured name filters by machine only.
        InstillingBindingSource.Filter = "Maskinnavn='" & Maskin.Navn & "'" & IIf(My.Settings.SikkerhetskopiNavn.Length > 0, " AND Beskrivelse='" & My.Settings.SikkerhetskopiNavn.Replace("'", "''") & "'", "")
        InstillingBindingSource.DataSource = USBInstillinger.DSTable
        If InstillingBindingSource.Count > 0 Then
            _manglerInstillinger = False
            ' Makes the first match current so ValgtInstillingsRow, and the history filter below,
            ' read it.
            InstillingBindingSource.MoveFirst()

            Dim dynaValgetUSBRow As InstillingerDS.PinneInstillingerRow = ValgtInstillingsRow()
            If Not dynaValgetUSBRow Is Nothing Then
                If Not dynaValgetUSBRow.IsBackuplokasjonNull Then
                    lblSikkerhetskopiKatalog.Text = USBInstillinger.ArbeidsStasjon & dynaValgetUSBRow.Backuplokasjon
                End If
            End If
        Else
            _manglerInstillinger = True
        End If

        ' Called directly so the checkbox filter is applied to the history source before it is
        ' rebound.
        FiltrerEtterInstilling(Nothing, Nothing)
        BindingSource1.DataSource = USBInstillinger.DSTable
        ' Mono drops a BindingSource's Sort when its DataSource is set again.
        BindingSource1.Sort = "Dato DESC"
        ' Resets the marker so a stale value cannot enable restore; the direct call below sets it
        ' from the first sorted row, which is the newest date.
        lblSisteSkopiKatalog.Tag = ""
        HentForsteHistorikkSKopiPlassering(Nothing, Nothing)

        btnGjenopprett.Enabled = Not _manglerInstillinger
        btnSikkerhetskopier.Enabled = Not _manglerInstillinger
        chkFiltrerEtterBeskrivelseInstilling.Enabled = Not _manglerInstillinger
        chkFiltrerEtterMaskinNavnInstilling.Enabled = Not _manglerInstillinger

        ' This later assignment overrides the one above, so restore is enabled only when a history
        ' path is shown.
        btnGjenopprett.Enabled = IIf(lblSisteSkopiKatalog.Tag <> "", True, False)
        lblNyMelding.Visible = _manglerInstillinger

    End Sub

    Private Sub FiltrerEtterInstilling(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFiltrerEtterMaskinNavnInstilling.CheckedChanged, chkFiltrerEtterBeskrivelseInstilling.CheckedChanged

        ' Without a selected setting there is nothing to match against, so all history is shown.
        If ValgtInstillingsRow() Is Nothing Then
            BindingSource1.Filter = ""
            Exit Sub
        End If

        Dim filter As String = ""
        If chkFiltrerEtterBeskrivelseInstilling.Checked Then
            filter = "Beskrivelse='" & ValgtInstillingsRow.Beskrivelse.Trim.Replace("'", "''") & "'"
        End If
        If chkFiltrerEtterMaskinNavnInstilling.Checked Then
            If filter.Length > 0 Then
                filter &= " AND "
            End If

            filter &= "Maskinnavn='" & Maskin.Navn & "'"
        End If

        BindingSource1.Filter = filter

    End Sub


    Private Sub HentForsteHistorikkSKopiPlassering(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged
        lblSisteSkopiKatalog.Tag = ""
        lblSisteSkopiKatalog.Text = "ingen historikk eksisterer eller valgt"


        ' Empty filtered history leaves Tag empty, which disables restore and makes the chosen
        ' file empty.
        If BindingSource1.Count = 0 Then Exit Sub

        Dim sti As String
        Dim dynaValgetHistorikkRow As Data.InstillingerDS.PinneHistorikkRow = ValgtHistorikkRow
        If dynaValgetHistorikkRow IsNot Nothing Then
            If dynaValgetHistorikkRow.IsLokasjonNull Then Exit Sub
            sti = USBInstillinger.ArbeidsStasjon & dynaValgetHistorikkRow.Lokasjon
            lblSisteSkopiKatalog.Tag = "OK"
            lblSisteSkopiKatalog.Text = sti
        End If

    End Sub

    Private Sub btnAvbryt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvbryt.Click
        Close()
    End Sub

    Private Sub btnGjenopprett_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGjenopprett.Click
        USBInstillinger.BrukUSBInstillinger = True
        ' Passes the shown path only when Tag marks it as real, and otherwise an empty string.
        USBInstillinger.ValgtGjenopprettingsFil = IIf(lblSisteSkopiKatalog.Tag = "", "", lblSisteSkopiKatalog.Text)
        USBInstillinger.VisGjenoppretting = True
        SetInstillingsRow()
        Me.Close()
    End Sub

    Private Sub btnSikkerhetskopier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSikkerhetskopier.Click
        USBInstillinger.BrukUSBInstillinger = True
        USBInstillinger.ValgtGjenopprettingsFil = IIf(lblSisteSkopiKatalog.Tag = "", "", lblSisteSkopiKatalog.Text)
        ' Same as restore except VisGjenoppretting is False.
        USBInstillinger.VisGjenoppretting = False
        SetInstillingsRow()
        Me.Close()
    End Sub


    Private Sub SetInstillingsRow()
        USBINSTILLING = ValgtInstillingsRow()
    End Sub

    Private Function ValgtInstillingsRow() As InstillingerDS.PinneInstillingerRow
        ' TryCast yields Nothing when there is no current item or the item is not that row type,
        ' so callers must check for Nothing.
        Dim dynaValgetUSBRow As DataRowView = TryCast(InstillingBindingSource.Current, DataRowView)
        If dynaValgetUSBRow Is Nothing Then Return Nothing
        Return TryCast(dynaValgetUSBRow.Row, InstillingerDS.PinneInstillingerRow)
    End Function
    Private Function ValgtHistorikkRow() As Data.InstillingerDS.PinneHistorikkRow
        Dim dynaValgetUSBRow As DataRowView = TryCast(BindingSource1.Current, DataRowView)
        If dynaValgetUSBRow Is Nothing Then Return Nothing
        Return TryCast(dynaValgetUSBRow.Row, InstillingerDS.PinneHistorikkRow)
    End Function
End Class
