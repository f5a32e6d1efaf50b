Namespace My

    ''' <summary>
    ''' The text of an event code in the log's column B, as the reports show it under "Aktivitet".
    ''' </summary>
    Public NotInheritable Class MyLogDescription

        Public Shared Function ReturnLogDescription(ByVal code As Integer) As String
            Select Case code
                Case 1
                    Return "Vellykket pålogging"
                Case 2
                    Return "Avlogging"
                Case 3
                    Return "Mislykket pålogging"
                Case Else
                    Return "Ukjent hendelse " & code
            End Select
        End Function
    End Class
End Namespace
