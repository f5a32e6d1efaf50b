''' <summary>
''' Makes a backup by packing the data files into SIKKERHETSKOPIFIL inside a target folder. It
''' starts from SikkerhetskopiBane and can add a day subfolder, then creates that folder. If a
''' backup already exists there, it either nests a time subfolder or asks the user whether to
''' overwrite the file. The file names come from HentFilListe and are kept only if they exist beside
''' DataFil; the kept names go to Pakkemotor. The function returns False, usually after a message
''' box, when any step fails or the user declines. On success, the chosen folder is written back
''' through the ByRef configuration.
''' </summary>
Module Sikkerhetskopier

    Friend Function SikkerhetskopierData(ByRef _konfigurasjon As tpeKonfigurasjon) As Boolean
        Dim strNavn As String
        Dim strLogg() As String
        Dim strFilter() As String
        Dim pakker As Pakkemotor

        ' The function's result stays True unless a step returns False early.
        SikkerhetskopierData = True

        Dim strMappe As String
        strMappe = _konfigurasjon.SikkerhetskopiBane

        If _konfigurasjon.DatoBane = True Then
            Dim strD As String
            Dim strDag As String
            Dim strMnd As String
            Dim strAar As String


            ' The integer parts are padded to two digits, so day 5 becomes "05". Day, month and
            ' four-digit year then join into a fixed-width DDMMYYYY folder name.
            strD = DateTime.Now.Day
            If Len(strD) = 1 Then strD = "0" & strD
            strMnd = DateTime.Now.Month
            If Len(strMnd) = 1 Then strMnd = "0" & strMnd
            strAar = DateTime.Now.Year

            strDag = strD & strMnd & strAar

            strMappe = SlaaSammedBaneOgFil(strMappe, strDag)
        End If

        Try
            If Not (System.IO.Directory.Exists(strMappe)) Then
                System.IO.Directory.CreateDirectory(strMappe)
            End If
        Catch exc As Exception
            MsgBox(exc.Message)
            Return False
        End Try

        Try
            ' This check runs against the final folder, which includes the day subfolder when
            ' DatoBane is set.
            If System.IO.File.Exists(SlaaSammedBaneOgFil(strMappe, SIKKERHETSKOPIFIL)) Then
                ' A unique time subfolder is used only when both flags are set. In every other
                ' case the user is asked whether to overwrite.
                If _konfigurasjon.DatoBane AndAlso _konfigurasjon.NyUnikBane Then
                    Dim strS As String
                    Dim strM As String
                    Dim strT As String
                    Dim strTime As String

                    ' At 9:07:45 the parts give "090745", nested under the day folder. Two runs in
                    ' the same second share one folder.
                    strS = DateTime.Now.Hour.ToString
                    If Len(strS) = 1 Then strS = "0" & strS
                    strM = DateTime.Now.Minute.ToString
                    If Len(strM) = 1 Then strM = "0" & strM
                    strT = DateTime.Now.Second.ToString
                    If Len(strT) = 1 Then strT = "0" & strT

                    strTime = strS & strM & strT
                    strMappe = SlaaSammedBaneOgFil(strMappe, strTime)

                    Try
                        If Not (System.IO.Directory.Exists(strMappe)) Then
                            System.IO.Directory.CreateDirectory(strMappe)
                        End If
                    Catch exc As Exception
                        MsgBox(exc.Message)
                        Return False
                    End Try
                Else
                    ' DefaultButton2 makes No the default button, so pressing Enter does not
                    ' overwrite. Any answer other than Yes cancels the backup.
                    If MsgBox("Det eksisterer en sikkerhetskopi på valgt plassering. Ønsker du å overskrive denne?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Erstatte sikkerhetskopi?") <> MsgBoxResult.Yes Then
                        Return False
                    Else
                        ' The old file is deleted before packing starts. If packing later fails,
                        ' the old backup is already gone.
                        System.IO.File.Delete(SlaaSammedBaneOgFil(strMappe, SIKKERHETSKOPIFIL))
                    End If
                End If
            End If
        Catch exc As Exception
            MsgBox(exc.Message)
            Return False
        End Try

        ' The names from HentFilListe are treated as relative to the folder that holds DataFil.
        strLogg = HentFilListe(_konfigurasjon)
        strNavn = System.IO.Path.GetDirectoryName(_konfigurasjon.DataFil)
        ReDim strFilter(0)
        ' k counts the files found and is also the next free index. ReDim Preserve grows the array
        ' by one for each file that exists.
        Dim k As Integer = 0
        For Each f As String In strLogg
            Try
                If System.IO.File.Exists(SlaaSammedBaneOgFil(strNavn, f)) Then
                    ReDim Preserve strFilter(k)
                    strFilter(k) = f
                    k += 1
                End If
            Catch exc As Exception
                ' An error on one file is reported, but the loop goes on to the next file.
                MsgBox(exc.Message)
            End Try

        Next

        pakker = New Pakkemotor()
        If Not pakker.PakkInnFiler(SlaaSammedBaneOgFil(strMappe, SIKKERHETSKOPIFIL), strNavn, strFilter) Then
            Return False
        End If

        ' This is set only after packing succeeds, so callers see the folder actually used.
        _konfigurasjon.SikkerhetskopiBaneTotal = strMappe

    End Function
End Module
