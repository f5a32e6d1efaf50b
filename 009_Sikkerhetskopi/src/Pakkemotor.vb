' Wraps DotNetZip for the backup archive: PakkInnFiler writes the listed files into a new archive,
' ListFiler reads the entry names, and PakkUtFil extracts one entry. Each method shows errors in a
' message box instead of throwing.
Imports Ionic.Zip

Friend Class Pakkemotor

    Friend Function PakkUtFil(ByVal _zipFil As String, ByVal _fil As String, ByVal _destinasjonsKatalog As String) As Boolean
        Dim _resultat As Boolean = True

        Try
            Using zip1 As Ionic.Zip.ZipFile = ZipFile.Read(_zipFil)
                zip1.Password = "1234"
                ' Overwrites any file of the same name; a missing entry or a failed read raises an
                ' exception that ends as False.
                zip1.Item(_fil).Extract(_destinasjonsKatalog, ExtractExistingFileAction.OverwriteSilently)
            End Using
        Catch ex As Exception
            _resultat = False
            MsgBox(ex.Message)
        End Try

        Return _resultat

    End Function

    Friend Function PakkInnFiler(ByVal _zipFil As String, ByVal _aktivKatalog As String, ByVal _filer() As String) As Boolean
        Dim _resultat As Boolean = True
        Dim _zipEntry As Ionic.Zip.ZipEntry

        Try
            Using zip As New Ionic.Zip.ZipFile()
                'Hent uinnpakkede filer
                zip.Password = "1234"

                For Each _fil As String In _filer
                    _zipEntry = zip.AddFile(_aktivKatalog & "\" & _fil)
                    ' Entry names are set to the bare file name without a directory, which is the
                    ' form restore compares with HentFilListe.
                    _zipEntry.FileName = _fil
                Next

                zip.Save(_zipFil)
            End Using
        Catch ex As Exception
            _resultat = False
            MsgBox(ex.Message)
        End Try

        Return _resultat

    End Function

    Friend Function ListFiler(ByVal _arkiv As String) As String()
        'Resultater
        Dim _ZipEntry() As String
        Dim _i As Integer = -1

        ' Starts with one Nothing slot, so an empty or unreadable archive returns a one-element
        ' array rather than an empty one.
        ReDim _ZipEntry(0)

        Try
            Using _zipFile As Ionic.Zip.ZipFile = ZipFile.Read(_arkiv)
                For Each e As Ionic.Zip.ZipEntry In _zipFile
                    _i = _i + 1
                    ReDim Preserve _ZipEntry(_i)
                    _ZipEntry(_i) = e.FileName
                Next
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return _ZipEntry
    End Function

End Class
