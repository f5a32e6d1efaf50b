' Telerik report that builds its components through InitializeComponent when constructed.
Public Partial Class VellykketRapport
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
