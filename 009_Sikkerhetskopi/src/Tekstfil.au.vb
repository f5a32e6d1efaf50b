' Reads and writes settings kept as key=value lines in a plain text file, matching keys without
' regard to case. hentInstilling returns "" when the file is missing, no key matches, or an error
' occurs. lagreInstilling rebuilds the whole file in memory, replaces the value of a matching key
' or appends a new line, and writes the file back. Both show errors in a message box instead of
' throwing them.
Imports System.IO

Module Tekstfil

    Private iFilnrLES As Integer
    Private iFilnrSKRIV As Integer

    Public Function hentInstilling(ByVal strInstillingsFil As String, ByVal strNokkel As String) As String
        Dim strLesNokkel As String
        Dim strLesVerdi As String
        Dim strAlle As String()
        Dim strDeler As String()
        Dim i As Integer

        strLesNokkel = ""
        strLesVerdi = ""
        hentInstilling = ""

        Try
            If Not System.IO.File.Exists(strInstillingsFil) Then Exit Function
            strAlle = System.IO.File.ReadAllLines(strInstillingsFil)

            For i = 0 To strAlle.Length - 1

                ' A value that contains "=" splits into more than two parts, so that line is not
                ' read as a setting.
                strDeler = Split(strAlle(i), "=")
                If strDeler.Length = 2 Then
                    strLesNokkel = strDeler(0)
                    strLesVerdi = strDeler(1)
                End If
                ' There is no early exit, so the last match wins. For key "MAPPE", the lines
                ' "Mappe=A" then "mappe=B" return "B".
                If UCase(strLesNokkel) = UCase(strNokkel) Then hentInstilling = strLesVerdi
            Next

        Catch exc As Exception
            MsgBox(exc.Message, MsgBoxStyle.Critical, "Feil")
        End Try

    End Function


    Public Sub lagreInstilling(ByVal strInstillingsFil As String, ByVal strNokkel As String, ByVal strVerdi As String)
        Dim strLesNokkel As String
        Dim strUt As String
        Dim strAlle As String()
        Dim strDeler As String()
        Dim i As Integer
        Dim blnFunnet As Boolean

        strUt = ""
        strLesNokkel = ""

        Try
            If System.IO.File.Exists(strInstillingsFil) Then
                strAlle = System.IO.File.ReadAllLines(strInstillingsFil)
                For i = 0 To strAlle.Length - 1

                    strDeler = Split(strAlle(i), "=")
                    If strDeler.Length = 2 Then
                        strLesNokkel = strDeler(0)
                        ' The separator goes before every kept line except the first, so the file
                        ' is written without a trailing line break.
                        If Len(strUt) > 0 Then strUt = strUt & vbCrLf
                        If UCase(strLesNokkel) = UCase(strNokkel) Then
                            ' The key keeps its spelling from the file: a stored "Bane" saved
                            ' under "BANE" stays "Bane". Only key=value lines are carried into the
                            ' output.
                            strUt = strUt & strLesNokkel & "=" & strVerdi
                            blnFunnet = True
                        Else
                            strUt = strUt & strAlle(i)
                        End If
                    End If
                Next
            End If
            ' A missing file or an unknown key appends the key with the caller's spelling. For a
            ' missing file, the new file holds just this line.
            If Not blnFunnet Then
                If Len(strUt) > 0 Then strUt = strUt & vbCrLf
                strUt = strUt & strNokkel & "=" & strVerdi
            End If
            ' WriteAllText replaces the file in full with the rebuilt text.
            System.IO.File.WriteAllText(strInstillingsFil, strUt)
        Catch exc As Exception
            MsgBox(exc.Message, MsgBoxStyle.Critical, "Feil")
        End Try
    End Sub
End Module
