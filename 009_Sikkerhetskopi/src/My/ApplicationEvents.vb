Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' A removable drive that holds backup settings is offered first (USBHistorikk), so the choice made there is
        ''' in place when frmMain loads.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            For Each _stasjon As String In Variabler.Maskin.GetRemovableDriveLetters()
                If Variabler.USBInstillinger.EksistererInstillingsFil(_stasjon) Then
                    USBHistorikk.ShowDialog()
                    Exit For
                End If
            Next
        End Sub
    End Class
End Namespace
