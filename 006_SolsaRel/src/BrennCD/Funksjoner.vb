' Lets a COM client open the burn form as a child of one of its own windows. The client sets a
' window handle and a main file, may add more files with AddFil, and then calls Execute. Execute
' passes all of these to one frmInterface and shows it without blocking. When the form closes, the
' form reference is dropped and UserFinished is raised so the client knows the user is done.
Imports System.Windows.Forms

Namespace BrennCD
<ComClass(Funksjoner.ClassId, Funksjoner.InterfaceId, Funksjoner.EventsId)> _
Public Class Funksjoner

#Region "COM GUID"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "1B2AAA59-316A-48D9-B7D2-D5A40A460E4A"
    Public Const InterfaceId As String = "CB33E336-8FB5-4B33-8851-F9CBC4418EDA"
    Public Const EventsId As String = "AE6014FE-7B9C-4F97-BB49-28AFA5DFBB12"
#End Region

    Private WithEvents _frmInterface As frmInterface = Nothing

    Public Event UserFinished()

    Private _motherHWND As Integer = 0
    Private _oppgjFil As String = ""

    ''' <summary>
    ''' The keys are the file names themselves, so adding the same name twice makes Collection.Add
    ''' throw.
    ''' </summary>
    Private ReadOnly _colFiler As New Collection

    Public WriteOnly Property SetMotherHWND() As Integer
        Set(ByVal Value As Integer)
            _motherHWND = Value
        End Set
    End Property

    Public WriteOnly Property SetFil() As String
        Set(ByVal Value As String)
            _oppgjFil = Value
        End Set
    End Property

    Public Sub AddFil(ByVal value As String)
        Me._colFiler.Add(value, value)
    End Sub

    Public Sub Execute()

        ' Execute needs both a main file and a nonzero owner handle; without either it does
        ' nothing and raises no error.
        If Me._oppgjFil = "" Or (Me._motherHWND = 0) Then Exit Sub

        If Me._frmInterface Is Nothing Then Me._frmInterface = New frmInterface

        With Me._frmInterface

            Try

                .SetFil = Me._oppgjFil

                For Each value As String In Me._colFiler
                    .AddFil(value)
                Next

                ' Show returns at once. The HWND is wrapped in windowHandle so that the native
                ' window becomes the form's owner, and the end of the session is reported later
                ' through UserFinished.
                .Show(New windowHandle(New IntPtr(Me._motherHWND)))

            Catch ex As Exception
                MsgBox("Error in function:Execute. :" & ex.Message, MsgBoxStyle.Critical, "Error")
            End Try

        End With
    End Sub

    'ta bort eventuelt referanse til formen
    Private Sub _frmInterface_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles _frmInterface.FormClosed
        ' Clearing the field makes the next Execute build a new form instead of reusing the closed
        ' one.
        Me._frmInterface = Nothing
        RaiseEvent UserFinished()
    End Sub
End Class

Public Class windowHandle
    Implements System.Windows.Forms.IWin32Window

    Private m_handleValue As System.IntPtr

    Public Sub New(ByVal handleValue As System.IntPtr)
        Me.m_handleValue = handleValue
    End Sub

    Public ReadOnly Property Handle() As System.IntPtr Implements System.Windows.Forms.IWin32Window.Handle
        Get
            Return (Me.m_handleValue)
        End Get
    End Property

End Class
End Namespace
