' Dialog for choosing which Exor installation to use. On load it checks the registry for Exor Live
' and Exor, shows a checkbox for each one found, and fills the path box from the settings text
' file or, failing that, the registry. The two checkboxes act as mutually exclusive, using the
' _loading flag to keep their handlers quiet. OK stores the choice in the shared Variabler flags
' before closing, while Cancel just closes.
Namespace GalleTia
Friend Class BrowseExorForm
    Friend _alravioPath As String = ""
    ''' <summary>
    ''' Starts True so the checkbox handlers ignore the changes Load makes; the handlers also use it
    ''' to block re-entry.
    ''' </summary>
    Private _loading As Boolean = True

    ''' <summary>
    ''' Sendes når en Exor-fil er valgt i dialogen
    ''' </summary>
    Public Event ExorFileSelected(ByVal _fileName As String)


    Private Sub btnAvbryt_Click(sender As Object, e As EventArgs) Handles btnAvbryt.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        ' Load resets this to False, so closing with Cancel leaves it False.
        Variabler.OkValgt = True
        If chkExorLive.Checked Then
            txtPath.Text = "ExorLive"
            Variabler.BrukExorLive = True
            Variabler.BrukExorLokal = False
        End If
        ' If both boxes were somehow checked, this block runs last and ExorLokal wins; if neither
        ' is checked, the path box and Bruk flags stay as they were.
        If chkExor3.Checked Then
            txtPath.Text = "ExorLokal"
            Variabler.BrukExorLive = False
            Variabler.BrukExorLokal = True
        End If
        Me.Close()
    End Sub

    Private Sub btnBlaGjennom_Click(sender As Object, e As EventArgs) Handles btnBlaGjennom.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPath.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub BrowseExorForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim pathTilExor As String
        Dim exorLiveFunnet As Boolean = False
        Dim exor3Funnet As Boolean = False

        lblVersjon.Text = "Versjon:" + My.Application.Info.Version.ToString + ", Framework: " + Environment.Version.ToString
        Variabler.OkValgt = False

        ' Søker først i registeret etter siste installasjon av Exor Live
        pathTilExor = Registeret.FinnExorLive()
        If Len(pathTilExor) > 0 Then
            chkExorLive.Visible = True
            chkExorLive.Checked = True
            exorLiveFunnet = True
        End If

        ' Søker i registeret etter siste installasjon av Exor
        pathTilExor = Registeret.FinnExor()
        If Len(pathTilExor) > 0 Then
            chkExor3.Visible = True
            chkExor3.Checked = True
            exor3Funnet = True
        End If
        If Not (exorLiveFunnet Or exor3Funnet) Then
            lblExorIkkeFunnet.Visible = True
        End If
        ' Hvis begge er funnet - velg den som gjelder som valg
        If exorLiveFunnet And exor3Funnet Then
            If Variabler.BrukExorLive Then
                chkExor3.Checked = False
            Else
                chkExorLive.Checked = False
            End If
        End If

        ' Søker først i fila for innstillinger, deretter i registeret
        pathTilExor = ExorPathTekstfil.LesInnhold()

        ' The fallback is the Exor registry path, never the Exor Live one.
        If Len(pathTilExor) = 0 Then
            pathTilExor = Registeret.FinnExor()
        End If

        txtPath.Text = pathTilExor
        _loading = False
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked, LinkLabel2.LinkClicked, LinkLabel1.LinkClicked

        ' The link's visible text itself is the target handed to Process.Start.
        System.Diagnostics.Process.Start(CType(sender, LinkLabel).Text)
    End Sub

    Private Sub chkExorLive_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkExorLive.CheckStateChanged
        If Not _loading Then
            ' Setting the flag first stops the other box's handler from reacting to this uncheck;
            ' boxes are only ever unchecked, so both may end up clear.
            _loading = True
            If chkExor3.Checked Then
                chkExor3.Checked = False
            End If
            _loading = False
        End If
    End Sub

    Private Sub chkExor3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkExor3.CheckStateChanged
        If Not _loading Then
            _loading = True
            If chkExorLive.Checked Then
                chkExorLive.Checked = False
            End If
            _loading = False
        End If
    End Sub
End Class
End Namespace
