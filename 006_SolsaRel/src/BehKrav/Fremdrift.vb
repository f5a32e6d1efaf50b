' Fills the form's labels with the runtime framework version and the application version on load.
Namespace BehKrav
Partial Class Fremdrift
    Private Sub Fremdrift_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblFramework.Text = "Framework: " & Environment.Version.ToString
        lblVersjon.Text = "Versjon: " & My.Application.Info.Version.ToString
    End Sub
End Class
End Namespace
