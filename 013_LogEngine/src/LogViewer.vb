''' <summary>
''' Lets a user pick a date range and open one of four reports in a single report viewer by
''' double-clicking a tree node. On load the pickers default to the past month, and the form closes
''' unless a set command-line argument is given. Each node case widens the picked dates to whole
''' days and writes them into that report's parameters. It then assigns the report to the viewer and
''' refreshes it, so the pickers must be set before the double-click.
''' </summary>
Public Class LogViewer

    Private Sub LogViewer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Example: run on 15 March, TOM becomes 15 March and FOM 15 February, both at midnight;
        ' times are reset again when a report runs.
        Me.DateTimePickerTOM.Value = System.DateTime.Now.Date
        Me.DateTimePickerFOM.Value = System.DateTime.Now.AddMonths(-1).Date

        'Make sure only authenticated users get to see the log viewer
        Dim cmdargs As Collections.ObjectModel.ReadOnlyCollection(Of String)
        cmdargs = My.Application.CommandLineArgs
        ' OrElse must short-circuit here, since cmdargs(0) would throw when there are no
        ' arguments.
        If cmdargs.Count = 0 OrElse cmdargs(0) <> "yeah" Then
            Me.Close()
        End If
    End Sub

    Private Sub RadTreeView1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles RadTreeView1.MouseDoubleClick
        ' A double-click can arrive with no node selected; node names matched by no case change
        ' nothing.
        If Not RadTreeView1.SelectedNode Is Nothing Then
            Select Case RadTreeView1.SelectedNode.Name
                Case "NodeTilgang"
                    Dim TOM As DateTime
                    TOM = DateTimePickerTOM.Value
                    ' TOM moves to 23:59:59 and FOM to 00:00:00 so both end days are included,
                    ' e.g. picking 1 to 3 May spans 1 May 00:00:00 through 3 May 23:59:59.
                    TOM = New DateTime(TOM.Year, TOM.Month, TOM.Day, 23, 59, 59)
                    Dim FOM As DateTime
                    FOM = DateTimePickerFOM.Value
                    FOM = New DateTime(FOM.Year, FOM.Month, FOM.Day, 0, 0, 0)
                    ' Parameters are written before the report is assigned and refreshed, so the
                    ' refresh uses the new range.
                    Me.TilgangsRapport1.ReportParameters("TOM").Value = TOM
                    Me.TilgangsRapport1.ReportParameters("FOM").Value = FOM

                    Me.ReportViewer1.Report = Me.TilgangsRapport1
                    Me.ReportViewer1.RefreshReport()
                Case "NodeMislykket"
                    Dim TOM As DateTime
                    TOM = DateTimePickerTOM.Value
                    TOM = New DateTime(TOM.Year, TOM.Month, TOM.Day, 23, 59, 59)
                    Dim FOM As DateTime
                    FOM = DateTimePickerFOM.Value
                    FOM = New DateTime(FOM.Year, FOM.Month, FOM.Day, 0, 0, 0)
                    Me.MislykketRapport1.ReportParameters("TOM").Value = TOM
                    Me.MislykketRapport1.ReportParameters("FOM").Value = FOM

                    Me.ReportViewer1.Report = Me.MislykketRapport1
                    Me.ReportViewer1.RefreshReport()
                Case "NodeVellykket"
                    Dim TOM As DateTime
                    TOM = DateTimePickerTOM.Value
                    TOM = New DateTime(TOM.Year, TOM.Month, TOM.Day, 23, 59, 59)
                    Dim FOM As DateTime
                    FOM = DateTimePickerFOM.Value
                    FOM = New DateTime(FOM.Year, FOM.Month, FOM.Day, 0, 0, 0)
                    Me.VellykketRapport1.ReportParameters("TOM").Value = TOM
                    Me.VellykketRapport1.ReportParameters("FOM").Value = FOM

                    Me.ReportViewer1.Report = Me.VellykketRapport1
                    Me.ReportViewer1.RefreshReport()
                Case "PasientHendelserNode"
                    Dim TOM As DateTime
                    TOM = DateTimePickerTOM.Value
                    TOM = New DateTime(TOM.Year, TOM.Month, TOM.Day, 23, 59, 59)
                    Dim FOM As DateTime
                    FOM = DateTimePickerFOM.Value
                    FOM = New DateTime(FOM.Year, FOM.Month, FOM.Day, 0, 0, 0)
                    Dim PatientId As Integer = 0
                    ' Empty or non-numeric text leaves PatientId at 0, so the report runs with PID
                    ' 0 instead of failing.
                    Integer.TryParse(Me.txtPasientNr.Text, PatientId)
                    Me.PasientRapport1.ReportParameters("TOM").Value = TOM
                    Me.PasientRapport1.ReportParameters("FOM").Value = FOM
                    Me.PasientRapport1.ReportParameters("PID").Value = PatientId

                    Me.ReportViewer1.Report = Me.PasientRapport1
                    Me.ReportViewer1.RefreshReport()
            End Select
        End If
    End Sub

    Private Sub ToolStripButtonOm_Click(sender As Object, e As EventArgs) Handles ToolStripButtonOm.Click
        Dim frm As Form
        frm = New AboutBox1()
        ' ShowDialog blocks until the dialog closes, and a modally shown form is not disposed on
        ' close, hence the explicit Dispose.
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub ToolStripButtonAvslutt_Click(sender As Object, e As EventArgs) Handles ToolStripButtonAvslutt.Click
        Me.Close()
    End Sub
End Class
