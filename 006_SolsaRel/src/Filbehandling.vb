''' <summary>
''' Gives a COM caller modal dialogs for opening a file, choosing a folder and saving a file, plus
''' helpers for the desktop, documents and temp folders, a temporary file name and the assembly
''' version. Each dialog is owned by the window handle stored through SetMotherHWND, which is
''' wrapped in the nested windowHandle class. The caller should set that handle before opening any
''' dialog, because until then handle 0 is passed as owner. Every dialog returns the chosen path, or
''' an empty string when its result is not OK.
''' </summary>
<ComClass(Filbehandling.ClassId, Filbehandling.InterfaceId, Filbehandling.EventsId)> _
Public Class Filbehandling

#Region "COM GUIDs declared as constants for easier readability"

    Public Const ClassId As String = "b8f8219f-d074-4d97-856a-f626c3161ec8"
    Public Const InterfaceId As String = "b0fc9856-42ad-426d-9345-e72d1b4f3253"
    Public Const EventsId As String = "ec659777-30cf-4cf9-9a40-79866b16207c"

#End Region

#Region "Variabler"

    ''' <summary>
    ''' Holds the caller's window handle as a 32-bit value and is shared by all three dialogs as
    ''' their owner.
    ''' </summary>
    Private _motherHWND As Integer = 0

#End Region

#Region "Filbehandling - Åpne- og lagre-dialoger"

    ' Denne funksjonen åpner opp en dialog hvor brukeren kan velge en fil fra en katalog.
    ' Filen returneres til VB6-programmet.
    Public Function BrowseFileDialog(ByVal dialogTitle As String, ByVal dialogFileFilter As String, ByVal dialogInitialDirectory As String) As String

        Dim dlg As New System.Windows.Forms.OpenFileDialog
        dlg.Multiselect = False
        dlg.Title = dialogTitle
        dlg.Filter = dialogFileFilter
        ' String arguments must not be Nothing, since their Length is read. An empty directory
        ' leaves the dialog's own starting folder.
        If dialogInitialDirectory.Length > 0 Then
            dlg.InitialDirectory = dialogInitialDirectory
        End If

        ' Any result other than OK, such as Cancel, falls through to the empty string.
        If dlg.ShowDialog(New windowHandle(New IntPtr(_motherHWND))) = DialogResult.OK Then
            BrowseFileDialog = dlg.FileName
        Else
            BrowseFileDialog = ""
        End If

    End Function

    ''' <summary>
    ''' Works like BrowseFileDialog. A non-empty initial directory is preselected as the chosen
    ''' folder.
    ''' </summary>
    Public Function BrowseFolderDialog(ByVal dialogDescription As String, ByVal dialogInitialDirectory As String) As String

        Dim dlg As New System.Windows.Forms.FolderBrowserDialog

        dlg.Description = dialogDescription
        If dialogInitialDirectory.Length > 0 Then
            dlg.SelectedPath = dialogInitialDirectory
        End If

        If dlg.ShowDialog(New windowHandle(New IntPtr(_motherHWND))) = DialogResult.OK Then
            BrowseFolderDialog = dlg.SelectedPath
        Else
            BrowseFolderDialog = ""
        End If

    End Function

    Public Function SaveFileDialog(ByVal dialogTitle As String, ByVal dialogFileFilter As String, ByVal dialogInitialDirectory As String, ByVal dialogDefaultFilename As String, ByVal dialogDefaultExt As String) As String

        Dim dlg As New System.Windows.Forms.SaveFileDialog
        ' The dialog asks before replacing an existing file and refuses a folder that does not
        ' exist, so the user settles both before OK is returned.
        dlg.OverwritePrompt = True
        dlg.CheckPathExists = True
        dlg.Title = dialogTitle
        dlg.Filter = dialogFileFilter
        If dialogInitialDirectory.Length > 0 Then
            dlg.InitialDirectory = dialogInitialDirectory
        End If
        ' The dialog appends DefaultExt when the user types a name without one. For example,
        ' "rapport" with "pdf" comes back as "rapport.pdf".
        If dialogDefaultExt.Length > 0 Then
            dlg.DefaultExt = dialogDefaultExt
        End If
        If dialogDefaultFilename.Length > 0 Then
            dlg.FileName = dialogDefaultFilename
        End If

        If dlg.ShowDialog(New windowHandle(New IntPtr(_motherHWND))) = DialogResult.OK Then
            SaveFileDialog = dlg.FileName
        Else
            SaveFileDialog = ""
        End If

    End Function

    Public Function DirectoryDesktop() As String

        Return My.Computer.FileSystem.SpecialDirectories.Desktop

    End Function

    Public Function DirectoryMyDocuments() As String

        Return My.Computer.FileSystem.SpecialDirectories.MyDocuments

    End Function

    Public Function DirectoryTemp() As String

        Return My.Computer.FileSystem.SpecialDirectories.Temp

    End Function

    Public Function TemporaryFileName() As String

        ' This creates a uniquely named zero-byte file in the temp folder and returns its full
        ' path. The file stays on disk after the call.
        Return My.Computer.FileSystem.GetTempFileName()

    End Function

    Public ReadOnly Property ATNVersjon As String

        Get
            Return My.Application.Info.Version.ToString()
        End Get

    End Property

#End Region

#Region "Diverse"

    ''' <summary>
    ''' Write-only setter. The Integer is widened to an IntPtr each time a dialog is shown, so a
    ''' later change affects only later dialogs.
    ''' </summary>
    Public WriteOnly Property SetMotherHWND As Integer

        Set(ByVal Value As Integer)
            _motherHWND = Value
        End Set

    End Property

    ' This class allows you to create an object that implements System.Windows.Forms.IWin32Window.
    ' If you pass the top-level Form object you can more easily control the parent of a modal dialog window.
    Public Class windowHandle : Implements System.Windows.Forms.IWin32Window

        Private m_handleValue As IntPtr

        ''' <summary>
        ''' The handle is stored unchanged and handed back through Handle whenever a dialog asks for
        ''' its owner.
        ''' </summary>
        Sub New(ByVal handleValue As IntPtr)
            m_handleValue = handleValue
        End Sub

        Public ReadOnly Property Handle() As System.IntPtr Implements System.Windows.Forms.IWin32Window.Handle
            Get
                Return m_handleValue
            End Get
        End Property

    End Class

#End Region

End Class
