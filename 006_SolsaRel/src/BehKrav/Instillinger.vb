' Finds two files in the process's current working directory: an Access settings database whose
' table supplies a stored data-file path, and a system file whose full path is exposed only if it
' exists. Each property runs the matching lookup when its cached string is empty, and OK runs both
' lookups before combining their existence flags. A missing file or a failed query leaves the
' cache empty, so every later property read repeats the disk check, the database query and any
' error message box.
Namespace BehKrav
    Class Instillinger
        Private ReadOnly _instillingerFilNavn As String = "AlraVio Terapeut_Instillinger.mdb"
        Private ReadOnly _systemFilNavn As String = "grp.bak"

#Region "Class varibler"
        Private _instillingEksisterer As Boolean = False
        Private _instillingerPathFile As String = ""
        Private _databaseFil As String = ""
        Private _systemFilEksisterer As Boolean = False
        Private _systemPathFile As String = ""
        Private _systemFil As String = ""
#End Region

#Region "Properties"
        Public ReadOnly Property DatabaseFil() As String
            Get
                ' An empty string marks "not loaded yet", so a stored path that is itself empty is
                ' fetched again on every read.
                If _databaseFil.Length = 0 Then
                    HentDatabaseFil()
                End If
                Return _databaseFil
            End Get
        End Property
        Public ReadOnly Property Systemfil() As String
            Get
                If _systemFil.Length = 0 Then
                    HentSystemFil()
                End If
                Return _systemFil
            End Get
        End Property
        Public ReadOnly Property OK() As Boolean
            Get
                If _databaseFil.Length = 0 Then
                    HentDatabaseFil()
                End If
                If _systemFil.Length = 0 Then
                    HentSystemFil()
                End If
                ' Once both caches are filled, no lookup runs again, so a file deleted afterwards
                ' still reports True here.
                Return _instillingEksisterer And _systemFilEksisterer
            End Get
        End Property
#End Region

#Region "Hent dfil info"
        Private Sub HentDatabaseFil()
            ' The current working directory is used, not the executable's folder, so changing the
            ' directory changes which file is found.
            _instillingerPathFile = IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & _instillingerFilNavn
            _instillingEksisterer = IO.File.Exists(_instillingerPathFile)
            'Hent ut datafilens navn/path:
            If _instillingEksisterer Then
                Dim _myConnection As OleDb.OleDbConnection = New OleDb.OleDbConnection()
                Dim _provider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
                Dim _dataFile As String = "Data Source = " & _instillingerPathFile
                _myConnection.ConnectionString = _provider & _dataFile
                Dim _query As String = "SELECT * FROM tbl_DataBaseFil"
                Dim _myDataSet As DataSet = New DataSet()
                Try
                    _myConnection.Open()
                    Dim _myDataAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(_query, _myConnection)
                    _myDataAdapter.Fill(_myDataSet, "tbl_DataBaseFil")
                    ' Only the first row's DataFilSti is read; an empty table or a DBNull value
                    ' throws, and the catch below handles that.
                    _databaseFil = _myDataSet.Tables("tbl_DataBaseFil").Rows(0).Item("DataFilSti")
                Catch ex As Exception
                    ' Clearing the flag makes OK report False when the settings file exists but
                    ' its path could not be read.
                    _instillingEksisterer = False
                    MsgBox("Error: " & ex.Message)
                End Try
                ' Runs after both success and failure; if Open failed, closing an unopened
                ' connection does nothing.
                _myConnection.Close()
            End If
        End Sub
        Private Sub HentSystemFil()
            _systemPathFile = IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & _systemFilNavn
            _systemFilEksisterer = IO.File.Exists(_systemPathFile)
            'Hent ut systemfilens navn/path:
            If _systemFilEksisterer Then
                _systemFil = _systemPathFile
            Else
                ' Reset so a file that has disappeared since an earlier lookup no longer leaves
                ' its old path behind.
                _systemFil = ""
            End If
        End Sub
#End Region

    End Class
End Namespace
