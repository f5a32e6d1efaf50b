' Restores the database files from a backup archive. GjenopprettData asks for confirmation and
' checks that the archive exists, then works in the directory of DataFil in three steps.
' SikkerhetskopierFiler renames each current file to name.bak, Gjennopprett extracts the archive
' entries in their place, and on success SlettSikkerhetskopierteFiler removes the .bak copies. If
' extraction fails, GjenopprettSikkerhetskopierteFiler renames the .bak files back. The .bak file
' next to each listed name is the state these steps share.
Imports System.IO

Module Gjenopprett
    Friend Function GjenopprettData(ByVal _konfigurasjon As tpeKonfigurasjon) As Boolean
        '3.0 Gjenopprett data

        Dim _resultat As Boolean = True
        Dim _strFiler() As String
        Dim _strBane As String
        Dim _blnResultat As Boolean

        'Vil du fortsette - greit å dobbelt bekrefte
        If MsgBox("Dette vil slette eksisterende data. Ønsker du å fortsette?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Gjenopprette?") <> MsgBoxResult.Yes Then
            Return False
        End If

        'Vi må ha en gjenopprettingsbane
        If Len(_konfigurasjon.GjennopprettingsFil) = 0 Then
            MsgBox("Du må angi plassering av sikkerhetskopisett.", MsgBoxStyle.Critical, "Plassering ikke definert")
            Return False
        End If

        _blnResultat = False
        Try
            ' Any exception while building or testing the path counts as a missing archive.
            _blnResultat = File.Exists(SlaaSammedBaneOgFil(_konfigurasjon.GjennopprettingsFil, SIKKERHETSKOPIFIL))
        Catch ex As Exception
            'Ignorer
        End Try

        If Not _blnResultat Then
            MsgBox("Kan ikke finne sikkerhetskopisett.", MsgBoxStyle.Critical, "Finner ikke filer i katalog")
            Return False
        End If

        _strFiler = HentFilListe(_konfigurasjon)

        'Bestem katalog for bruk i forbindelse med gjenoppretting
        _strBane = Path.GetDirectoryName(_konfigurasjon.DataFil)

        'Sikkerhetskopier nåværende filer før gjenoppretting
        If Not SikkerhetskopierFiler(_strFiler, _strBane) Then
            ' SikkerhetskopierFiler has already moved back its own renames when it returns False.
            Return False
        End If

        'Gjennopprett
        If Not Gjennopprett(_strFiler, _strBane, SlaaSammedBaneOgFil(_konfigurasjon.GjennopprettingsFil, SIKKERHETSKOPIFIL)) Then
            'Feil i gjenoppretting - tilbakestill
            GjenopprettSikkerhetskopierteFiler(_strFiler, _strBane)
            ' For a failed extraction, Gjennopprett has already deleted the files it wrote, which
            ' matters because File.Move throws when the destination name exists.
            Return False
        End If

        'Slett sikkerhetskopierte filer
        SlettSikkerhetskopierteFiler(_strFiler, _strBane)

        ' Always True here; every failure returned False earlier.
        Return _resultat
    End Function

    Private Function Gjennopprett(ByVal _filer() As String, ByVal _bane As String, ByVal _sikkerhetskopi As String) As Boolean
        Dim _resultat As Boolean = True
        Dim _blnResultat As Boolean
        Dim _strTmpKatalog As String = My.Computer.FileSystem.SpecialDirectories.Temp
        Dim _i As Integer

        Try
            'Er alle filer som kan gjenopprettes i katalogen?
            Dim _pakkemotor As New Pakkemotor
            Dim _filerSikkerhetskopi() As String

            ' Each archive entry name must equal one name from HentFilListe exactly; any other
            ' entry stops the restore before anything is extracted.
            _filerSikkerhetskopi = _pakkemotor.ListFiler(_sikkerhetskopi)

            For Each _fil As String In _filerSikkerhetskopi
                _blnResultat = False

                For Each _enFil As String In _filer
                    If _fil = _enFil Then
                        _blnResultat = True
                        Exit For
                    End If
                Next

                'Feil - ukjente filer i backupsettet
                If Not _blnResultat Then
                    MsgBox("Uventede filer i sikkerhetskopi. Gjenoppretting avbrytes.", MsgBoxStyle.Critical, "Avbrytes")
                    Return False
                End If
            Next

            'Pakk ut en og en fil til tilhørende katalog
            _i = 0
            ' Starts as a one-slot array, and each successful extract grows it to _i entries:
            ' after two files it holds two paths, while _i = 0 means there is nothing to remove.
            Dim _uniqueFiles(_i) As String

            For Each _fil As String In _filerSikkerhetskopi
                ' Entries go to _bane, where the originals were renamed to .bak, so each one lands
                ' under its original name.
                If Not _pakkemotor.PakkUtFil(_sikkerhetskopi, _fil, _bane) Then
                    'Fjern uthentet så langt
                    If _i > 0 Then
                        ' Removes the files extracted before the failure so the caller's rollback
                        ' can move the .bak files back onto free names; a failed delete is
                        ' reported and the loop goes on.
                        For Each _enFil As String In _uniqueFiles
                            Try
                                If File.Exists(_enFil) Then
                                    File.Delete(_enFil)
                                Else
                                End If
                            Catch ex As Exception
                                MsgBox("Problemer med å rydde opp etter mislykket gjenoppretting:" & _enFil)
                            End Try
                        Next
                    Else
                    End If

                    Return False
                Else
                    _i = _i + 1
                    ReDim Preserve _uniqueFiles(_i - 1)
                    _uniqueFiles(_i - 1) = SlaaSammedBaneOgFil(_bane, _fil)
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

        'Success
        Return _resultat
    End Function

    Private Function SikkerhetskopierFiler(ByVal _filer() As String, ByVal _bane As String) As Boolean
        Dim _resultat As Boolean = True
        Dim _feil As Boolean = False

        'Pre-krav:  Forsikre deg om at ingen sikkerhetskopi er opprettet i filsystemet fra før
        For i As Integer = 0 To _filer.Length - 1
            Try
                ' Stale .bak files are deleted first because File.Move throws if the target name
                ' exists; any failed delete skips all renames.
                If File.Exists(SlaaSammedBaneOgFil(_bane, _filer(i)) & ".bak") Then
                    File.Delete(SlaaSammedBaneOgFil(_bane, _filer(i)) & ".bak")
                Else
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                _feil = True
            End Try
        Next

        'Ta sikkerhetskopi av eksisterende data
        If Not _feil Then
            For i As Integer = 0 To _filer.Length - 1
                ' Files absent from the directory are skipped rather than treated as errors.
                If File.Exists(SlaaSammedBaneOgFil(_bane, _filer(i))) Then
                    Try
                        File.Move(SlaaSammedBaneOgFil(_bane, _filer(i)), SlaaSammedBaneOgFil(_bane, _filer(i)) & ".bak")
                    Catch ex As IO.IOException
                        _feil = True
                        ' IOException covers a file that is in use, hence the hint to close the
                        ' program on every client.
                        MsgBox(ex.Message & vbCrLf & "Er AlraVio Terapeut lukket på alle klienter?", MsgBoxStyle.Critical, "Feil")
                        ' Renaming stops at the first failure, and the rollback below moves back
                        ' whichever files were already renamed.
                        Exit For
                    Catch ex As Exception
                        _feil = True
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Feil")
                        Exit For
                    End Try
                Else
                End If
            Next
        Else
            'Feilmelding vil ha fremkommet over.
        End If

        'Avbryt behandling
        If _feil Then

            'Tilbakestill
            GjenopprettSikkerhetskopierteFiler(_filer, _bane)
        Else
            'Success
        End If

        ' True only when every stale .bak was deleted and every existing file was renamed.
        _resultat = Not _feil

        Return _resultat
    End Function

    Private Sub GjenopprettSikkerhetskopierteFiler(ByVal _filer() As String, ByVal _bane As String)
        ' Moves each name.bak back to its name; errors are shown per file and the loop goes on, so
        ' one locked file does not stop the others.
        For i As Integer = 0 To _filer.Length - 1
            If File.Exists(SlaaSammedBaneOgFil(_bane, _filer(i)) & ".bak") Then
                Try
                    File.Move(SlaaSammedBaneOgFil(_bane, _filer(i)) & ".bak", SlaaSammedBaneOgFil(_bane, _filer(i)))
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
            End If
        Next
    End Sub

    Private Sub SlettSikkerhetskopierteFiler(ByVal _filer() As String, ByVal _bane As String)
        ' Called only after a successful restore; failures here are reported but do not change the
        ' restore result.
        For Each _fil As String In _filer
            If File.Exists(SlaaSammedBaneOgFil(_bane, _fil) & ".bak") Then
                Try
                    File.Delete(SlaaSammedBaneOgFil(_bane, _fil) & ".bak")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
            End If
        Next
    End Sub

End Module
