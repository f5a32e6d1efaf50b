''' <summary>
''' Settings dialog: Cancel calls My.Settings.Reload to discard unsaved setting changes before
''' closing, OK calls My.Settings.Save before closing, and chkNyMappe is enabled only while
''' chkDatoBane is checked.
''' </summary>
Public Class Instillinger

    Private Sub btnAvbryt_Click(sender As System.Object, e As System.EventArgs) Handles btnAvbryt.Click
        My.Settings.Reload()

        Me.Close()
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        My.Settings.Save()

        Me.Close()
    End Sub

    Private Sub chkDatoBane_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDatoBane.CheckedChanged
        If chkDatoBane.Checked Then
            chkNyMappe.Enabled = True
        Else
            chkNyMappe.Enabled = False
        End If

    End Sub
End Class
