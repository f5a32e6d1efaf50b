' Holds a single exorinput row of a typed ExerciseInput dataset and writes it as input.xml in a
' working folder that defaults to the user's temp directory. The constructor creates and adds that
' row, each property reads or writes one column of it, and CreateFile serializes the dataset.
' Errors from CreateFile collect in a text field that LastError returns and ClearError empties.
Imports System.Xml

Namespace GalleTia
Friend Class XMLinputFile

    Private _workingDirectory As String

    Private ReadOnly _filename As String = "input.xml"
    Private _lastError As String = ""

    ''' <summary>
    ''' The constructor adds exactly one row, which lets CreateFile write the dataset's inner
    ''' content as a complete document with a single root.
    ''' </summary>
    Private ReadOnly _dbDataSet As New ExerciseInput
    Private _tbl As ExerciseInput.exorinputRow

    Public Property WorkingDirectory() As String
        Get
            Return Me._workingDirectory
        End Get
        Set(ByVal Value As String)
            Me._workingDirectory = Value
        End Set
    End Property

    Public Sub New()
        ' Default folder for CreateFile until WorkingDirectory is set.
        _workingDirectory = My.Computer.FileSystem.SpecialDirectories.Temp
        _tbl = Me._dbDataSet.exorinput.NewexorinputRow
        Me._dbDataSet.exorinput.AddexorinputRow(Me._tbl)
    End Sub

    ''' <summary>
    ''' Deletes any existing file, then writes the dataset XML as Windows-1252 with a declaration
    ''' and two-space indentation. WriteContentTo on the document element writes only its children,
    ''' so the dataset's wrapper element is dropped and the one exorinput element becomes the root.
    ''' On failure the message and path are appended to the error text and the result is False.
    ''' </summary>
    Public Function CreateFile() As Boolean
        CreateFile = True
        ' Always joined with a backslash, e.g. C:\Temp gives C:\Temp\input.xml.
        Dim _xmlFileName As String = Me._workingDirectory & "\" & Me._filename
        Try
            If System.IO.File.Exists(_xmlFileName) Then System.IO.File.Delete(_xmlFileName)

            Dim settings As New XmlWriterSettings()
            settings.ConformanceLevel = ConformanceLevel.Document
            settings.Encoding = System.Text.Encoding.GetEncoding("Windows-1252")
            settings.Indent = True
            settings.IndentChars = "  "
            settings.OmitXmlDeclaration = False


            Dim d As New XmlDocument()
            d.LoadXml(Me._dbDataSet.GetXml)
            Dim w As XmlWriter = XmlWriter.Create(_xmlFileName, settings)
            d.DocumentElement.WriteContentTo(w)

            w.Flush()
            w.Close()
        Catch ex As System.Exception
            ' Errors accumulate across calls until ClearError is called.
            Me._lastError = Me._lastError & ex.Message & vbCrLf & "_file:" & _xmlFileName
            CreateFile = False
        End Try
    End Function

    Public Function LastError() As String
        Return Me._lastError
    End Function

    Public Sub ClearError()
        Me._lastError = ""
    End Sub

    ''' <summary>
    ''' Each property maps straight to the same-named column of the single row; only born converts
    ''' its value.
    ''' </summary>
    Public Property source() As String
        Get
            Return Me._tbl.source
        End Get
        Set(ByVal Value As String)
            Me._tbl.source = Value
        End Set
    End Property

    Public Property source_user() As String
        Get
            Return Me._tbl.source_user
        End Get
        Set(ByVal Value As String)
            Me._tbl.source_user = Value
        End Set
    End Property
    Public Property source_customerno() As String
        Get
            Return Me._tbl.source_customerno
        End Get
        Set(ByVal Value As String)
            Me._tbl.source_customerno = Value
        End Set
    End Property

    Public Property firstname() As String
        Get
            Return Me._tbl.firstname
        End Get
        Set(ByVal Value As String)
            Me._tbl.firstname = Value
        End Set
    End Property
    Public Property lastname() As String
        Get
            Return Me._tbl.lastname
        End Get
        Set(ByVal Value As String)
            Me._tbl.lastname = Value
        End Set
    End Property
    Public Property address() As String
        Get
            Return Me._tbl.address
        End Get
        Set(ByVal Value As String)
            Me._tbl.address = Value
        End Set
    End Property
    Public Property address2() As String
        Get
            Return Me._tbl.address2
        End Get
        Set(ByVal Value As String)
            Me._tbl.address2 = Value
        End Set
    End Property

    Public Property postalcode() As String
        Get
            Return Me._tbl.postalcode
        End Get
        Set(ByVal Value As String)
            Me._tbl.postalcode = Value
        End Set
    End Property
    Public Property place() As String
        Get
            Return Me._tbl.place
        End Get
        Set(ByVal Value As String)
            Me._tbl.place = Value
        End Set
    End Property
    Public Property country() As String
        Get
            Return Me._tbl.country
        End Get
        Set(ByVal Value As String)
            Me._tbl.country = Value
        End Set
    End Property
    Public Property born() As Date
        Get
            ' The column holds text as yyyy-MM-dd and is cut by position: "1985-03-07" gives year
            ' 1985, month 03 and day 07 for DateSerial. Any length other than 10 returns Nothing,
            ' the Date default.
            If Len(Me._tbl.born) = 10 Then
                Dim y As String = Left(Me._tbl.born, 4)
                Dim m As String = Mid(Me._tbl.born, 6, 2)
                Dim d As String = Right(Me._tbl.born, 2)
                Return DateSerial(y, m, d)
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal Value As Date)
            ' Month and day are padded to two digits, so 7 March 1985 becomes "1985-03-07", the
            ' form the getter reads back.
            If IsDate(Value) Then
                Dim y As String = Value.Year
                Dim m As String = Value.Month
                Dim d As String = Value.Day
                If Len(m) < 2 Then m = "0" & m
                If Len(d) < 2 Then d = "0" & d
                Me._tbl.born = y & "-" & m & "-" & d
            Else
                Me._tbl.born = ""
            End If
        End Set
    End Property
    Public Property phone_work() As String
        Get
            Return Me._tbl.phone_work
        End Get
        Set(ByVal Value As String)
            Me._tbl.phone_work = Value
        End Set
    End Property
    Public Property phone_home() As String
        Get
            Return Me._tbl.phone_home
        End Get
        Set(ByVal Value As String)
            Me._tbl.phone_home = Value
        End Set
    End Property
    Public Property mobile() As String
        Get
            Return Me._tbl.mobile
        End Get
        Set(ByVal Value As String)
            Me._tbl.mobile = Value
        End Set
    End Property
    Public Property email() As String
        Get
            Return Me._tbl.email
        End Get
        Set(ByVal Value As String)
            Me._tbl.email = Value
        End Set
    End Property
    Public Property instructor() As String
        Get
            Return Me._tbl.instructor
        End Get
        Set(ByVal Value As String)
            Me._tbl.instructor = Value
        End Set
    End Property
    Public Property comment() As String
        Get
            Return Me._tbl.comment
        End Get
        Set(ByVal Value As String)
            Me._tbl.comment = Value
        End Set
    End Property

    Public Property program_id() As String
        Get
            Return Me._tbl.program_id
        End Get
        Set(ByVal Value As String)
            Me._tbl.program_id = Value
        End Set
    End Property
    Public Property program_name() As String
        Get
            Return Me._tbl.program_name
        End Get
        Set(ByVal Value As String)
            Me._tbl.program_name = Value
        End Set
    End Property

End Class
End Namespace
