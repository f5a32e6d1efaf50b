' Watches a working directory for output.xml, waits until the file can be opened, then raises
' OutputFileCreated so a caller can load it into OutputDataset with LoadXMLFile. Create and change
' events go to the nested FileWatcherOrganizer, which restarts a one-second timer on each event
' and, when the timer fires, tries to open the file, retrying each second. Watching starts only
' when WorkingDirectory is assigned, which also deletes any earlier output.xml; the constructor
' only records the directory. Errors from deleting and loading build up in _lastError until
' ClearError is called.
Imports System.IO
Imports System.Xml
Imports System.Timers

Namespace GalleTia
Class XMLoutputFile
	Private Class FileWatcherOrganizer
		Public Event FileReady(ByVal _fileName As String)
		Dim _lastFileName As String = ""
        Private _fileAccessTimeOut As Integer = 10 '10 sekunder
        Private _oneSecond As Integer = 1000
        Private _failedFileAccessCounter As Integer = 0
        Private WithEvents _timer As New Timers.Timer
		''' <summary>
		''' Each new event resets the failure count and restarts the one-second wait. A burst of
		''' writes therefore delays the open attempt until one second passes with no further events.
		''' </summary>
		Public Sub FileChanged(ByVal _fileName As String)
			_lastFileName = _fileName
			_failedFileAccessCounter = 0
			_timer.Stop()
			_timer.Interval = _oneSecond
			_timer.Start()
		End Sub
		Private Sub _timer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles _timer.Elapsed
			_timer.Stop()

			Dim fstream As FileStream = Nothing
			Try
				' Opening for ReadWrite fails while another process holds the file in a way that
				' blocks writing, and the retry waits this out. An empty file reads -1 without an
				' error and counts as ready.
				fstream = New FileStream(_lastFileName, FileMode.Open, FileAccess.ReadWrite)
				fstream.ReadByte()
				fstream.Close()
			Catch ex As Exception
				If fstream IsNot Nothing Then fstream.Close()
				_failedFileAccessCounter += 1
				' After ten consecutive failures, about ten seconds, the count resets and an empty
				' name is raised in place of the file name.
				If _failedFileAccessCounter >= _fileAccessTimeOut Then
					_failedFileAccessCounter = 0
					RaiseEvent FileReady("") 'Send info om at fil ikke kan åpnes
					Exit Sub
				End If
				_timer.Interval = _oneSecond
				_timer.Start()
				Exit Sub
			End Try
			_failedFileAccessCounter = 0
			RaiseEvent FileReady(_lastFileName)
		End Sub
	End Class
	Public Event OutputFileCreated()
	Private _workingDirectory As String
	Private ReadOnly _filename As String = "output.xml"
	Private _lastError As String = ""
	Public OutputDataset As New DataSet
	Private WithEvents _fileWatcher As New FileSystemWatcher
	Private WithEvents _fileWatcherOrganizer As New FileWatcherOrganizer
	Public Property WorkingDirectory() As String
		Get
			Return _workingDirectory
		End Get
		Set(ByVal value As String)
			_workingDirectory = value
			DeleteOldOutputFile()
			_fileWatcher.BeginInit()
			_fileWatcher.Filter = _filename
			_fileWatcher.Path = _workingDirectory
			' Only write-time and creation-time changes to the exact name output.xml raise events.
			' BeginInit and EndInit defer enabling until all settings are in place.
			_fileWatcher.NotifyFilter = (IO.NotifyFilters.LastWrite Or IO.NotifyFilters.CreationTime)
			_fileWatcher.IncludeSubdirectories = False
			_fileWatcher.EnableRaisingEvents = True
			_fileWatcher.EndInit()
		End Set
	End Property
	Private Function DeleteOldOutputFile() As Boolean
		'Sler ut output.xml hvis den finnes. RTN TRUE = OK, false hvis feil da returverdien bør ses på
		Dim retValue As Boolean = True
		Dim filename As String = _workingDirectory & "\" & _filename
		Try
			If File.Exists(filename) Then
				File.Delete(filename)
			End If
		Catch ex As Exception
			_lastError &= ex.Message
			retValue = False
		End Try
		Return retValue
	End Function
	Private Sub InitiateClass()
		_workingDirectory = My.Application.Info.DirectoryPath
	End Sub
	Public Sub New()
		InitiateClass()
	End Sub
	Public Function LastError() As String
		Return _lastError
	End Function
	Public Sub ClearError()
		_lastError = ""
	End Sub
	Public Function IsError() As Boolean
		If Len(_lastError) = 0 Then
			Return False
		Else
			Return True
		End If
	End Function

	''' <summary>
	''' Handles both Created and Changed, so a new file usually triggers several calls, which the
	''' organizer merges into one check.
	''' </summary>
	Private Sub _fileWatcher_Changed(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs) Handles _fileWatcher.Changed, _fileWatcher.Created
		_fileWatcherOrganizer.FileChanged(e.FullPath)
	End Sub
	Friend Sub LoadXMLFile()
		Try
			OutputDataset.Clear()
			Using reader As XmlReader = XmlReader.Create(_workingDirectory & "\output.xml")
				OutputDataset.ReadXml(reader)
			End Using
		Catch ex As Exception
			MsgBox(ex.Message & "(LastInnXML)")
			_lastError &= ex.Message & vbNewLine
		End Try

	End Sub
	Private Sub _fileWatcherOrganizer_FileReady(ByVal _fileName As String) Handles _fileWatcherOrganizer.FileReady
		' An empty name means the file never became accessible. It is dropped here, so listeners
		' get no event and no error is recorded; a real name is raised on the timer's thread-pool
		' thread.
		If Len(_fileName) > 0 Then
			RaiseEvent OutputFileCreated()
		End If
	End Sub
End Class
End Namespace
