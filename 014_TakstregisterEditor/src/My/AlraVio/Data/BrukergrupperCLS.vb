Imports System.IO

Namespace My.AlraVio.Data

    ''' <summary>
    ''' The user groups the fee register is kept for. They are listed in Brukergrupper.txt beside the program, one a
    ''' line as "number;name", for example "1;Fysioterapeut".
    ''' </summary>
    Public Class BrukergrupperCLS

        Public Const FilNavn As String = "Brukergrupper.txt"

        Public Function HentBrukergrupperFilInnhold() As String
            Return File.ReadAllText(Path.Combine(Windows.Forms.Application.StartupPath, FilNavn))
        End Function

        Public Function HentBrukergrupperDS(ByVal innhold As String) As BrukergrupperDS
            Dim _ds As New BrukergrupperDS
            For Each _linje As String In innhold.Split(New Char() {ChrW(13), ChrW(10)}, StringSplitOptions.RemoveEmptyEntries)
                Dim _deler() As String = _linje.Split(";"c)
                _ds.BrukerGrupperDT.Rows.Add(_deler(1).Trim, Integer.Parse(_deler(0)))
            Next
            Return _ds
        End Function
    End Class

    Public Class BrukergrupperDS
        Inherits DataSet

        Public ReadOnly BrukerGrupperDT As New DataTable("BrukerGrupperDT")

        Public Sub New()
            BrukerGrupperDT.Columns.Add("Brukergruppe", GetType(String))
            BrukerGrupperDT.Columns.Add("Nr", GetType(Integer))
            Tables.Add(BrukerGrupperDT)
        End Sub
    End Class

    Public Module DataTabeller

        ''' <summary>
        ''' True when rows of the table are added, changed or deleted and not yet saved.
        ''' </summary>
        Public Function HarDataTableEndringer(ByVal tabell As DataTable) As Boolean
            Return tabell.GetChanges() IsNot Nothing
        End Function
    End Module
End Namespace
