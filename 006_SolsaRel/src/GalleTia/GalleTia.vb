' Exposes a COM-visible wrapper that a host program drives through properties and methods. The
' host first stores file and folder paths, user and customer numbers and an optional owner window
' handle in shared Variabler fields, then calls PrepareExorLive or PrepareExorLokal. Preparation
' checks that the paths are set and exist, then loads therapist, patient and program tables from a
' Jet database into the Customers form's dataset. It then either shows that form or calls its
' VisTreningsprogrammer. Edits are saved through DataHaveChanged, and closing the form clears its
' reference and raises UserFinished.
Imports System.IO

Namespace GalleTia

    ''' <summary>
    ''' Wraps a raw window handle number so it can be passed as the owner argument of Form.Show.
    ''' </summary>
    Public Class windowHandle
        Implements System.Windows.Forms.IWin32Window

        Private m_handleValue As IntPtr

        Public Sub New(handleValue As IntPtr)
            Me.m_handleValue = handleValue
        End Sub

        Public ReadOnly Property Handle As IntPtr Implements IWin32Window.Handle
            Get
                Return Me.m_handleValue
            End Get
        End Property
    End Class

    <ComClass(WrapperIF.ClassId, WrapperIF.InterfaceId, WrapperIF.EventsId)> _
    Public Class WrapperIF

        ''' <summary>
        ''' Created lazily in GetAllData and reset to Nothing when the form closes, so a session
        ''' after a close gets a fresh form; WithEvents delivers its DataHaveChanged and FormClosed
        ''' events here.
        ''' </summary>
        Private WithEvents _CustomersForm As Customers = Nothing


        Public Event UserFinished()

        ''' <summary>
        ''' Owner window handle from the host; 0 means the form is shown without an owner.
        ''' </summary>
        Private _motherHWND As Integer = 0

#Region "COM GUIDs"
        Public Const ClassId As String = "B0E50FBD-82DF-4445-85F5-459697A7C022"
        Public Const InterfaceId As String = "6BA18038-0187-42A0-8FD9-23BF2310C7A6"
        Public Const EventsId As String = "F374DD5A-0B2A-4319-AF82-8C7A7EC33019"
#End Region

#Region "Public Interface"



        Public Sub PrepareExorLive()
            Variabler.BrukExorLive = True
            Variabler.BrukExorLokal = False
            PrepareAllData()
        End Sub
        Public Sub PrepareExorLokal()
            Variabler.BrukExorLive = False
            Variabler.BrukExorLokal = True
            PrepareAllData()
        End Sub

        ''' <summary>
        ''' Does nothing unless CheckEnviroment passes. The flag test parses as (Not BrukExorLive)
        ''' And BrukExorLokal: after PrepareExorLokal (False, True) it is True and the form is
        ''' shown; after PrepareExorLive (True, False) it is False and VisTreningsprogrammer runs
        ''' instead.
        ''' </summary>
        Private Sub PrepareAllData()

            If CheckEnviroment() Then

                GetAllData()

                With _CustomersForm

                    ._postConnString = GetPostConnString()

                    .CustomerID = Variabler.CustomerNumber

                    If Not Variabler.BrukExorLive And Variabler.BrukExorLokal Then


                        Try

                            If _motherHWND = 0 Then
                                .Show()
                            Else
                                ' A nonzero host handle becomes the form's owner window.
                                .Show(New windowHandle(New IntPtr(_motherHWND)))
                            End If
                        Catch ex As System.Exception
                            MsgBox("Error in function:PrepareAllData. :" & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                        End Try


                    Else
                        .VisTreningsprogrammer()


                    End If


                End With

            End If

        End Sub


        ''' <summary>
        ''' Typed As Object, so COM callers receive a variant holding the folder path with the
        ''' executable name appended.
        ''' </summary>
        Public ReadOnly Property GetExorLivePath As Object
            Get
                Return Registeret.FinnExorLive() & "\ExorLive.Client.WebWrapper.exe"
            End Get
        End Property
        Public ReadOnly Property GetExorLokalPath As String
            Get
                Return Registeret.FinnExor()
            End Get
        End Property
        Public Function EksistererExorFil() As Boolean
            Try
                Return IO.File.Exists(Variabler.ExorFile)
            Catch ex As System.Exception
                MsgBox("KontrollerLokalExor error:" & vbCrLf & "(" & ex.Message & ")", MsgBoxStyle.Critical, "Feil")
            End Try
            Return False
        End Function
        Public ReadOnly Property GetBrukLive As Boolean
            Get
                Return Variabler.BrukExorLive
            End Get
        End Property
        Public ReadOnly Property GetBrukLokal As Boolean
            Get
                Return Variabler.BrukExorLokal
            End Get
        End Property
        Public Function GetLastExorPath() As String
            Return Variabler.ExorFile
        End Function
        ''' <summary>
        ''' The result is Variabler.OkValgt after the dialog closes, boxed as Object for COM
        ''' callers.
        ''' </summary>
        Public Function OpenConfig() As Object
            BrowseExor()
            If Variabler.OkValgt Then
                Return True
            Else
                Return False
            End If
        End Function

#End Region

        ''' <summary>
        ''' Opens one connection on the programs adapter and hands it to the other two, so all three
        ''' fills share it. The dataset is cleared first so a repeated call replaces rows instead of
        ''' duplicating them. Therapists are filtered by Variabler.UserID; patients and programs are
        ''' filled completely.
        ''' </summary>
        Private Sub GetAllData()
            Dim connstring As String = GetConnectionString()

            Dim exorprogramsTa As AlraVioDataSetTableAdapters.tbl_ExorProgramsTableAdapter = Nothing
            Try
                exorprogramsTa = New AlraVioDataSetTableAdapters.tbl_ExorProgramsTableAdapter
                Dim patientsTa As New AlraVioDataSetTableAdapters.tbl_PasienterTableAdapter
                Dim therapistsTa As New AlraVioDataSetTableAdapters.tbl_TerapeuterTableAdapter
                If _CustomersForm Is Nothing Then
                    _CustomersForm = New Customers
                End If
                exorprogramsTa.Connection.ConnectionString = connstring
                exorprogramsTa.Connection.Open()
                patientsTa.Connection = exorprogramsTa.Connection
                therapistsTa.Connection = exorprogramsTa.Connection
                _CustomersForm.AlraVioDataSet.Clear()
                therapistsTa.FillByTerapeutID(_CustomersForm.AlraVioDataSet.tbl_Terapeuter, Variabler.UserID)

                patientsTa.Fill(_CustomersForm.AlraVioDataSet.tbl_Pasienter)

                exorprogramsTa.Fill(_CustomersForm.AlraVioDataSet.tbl_ExorPrograms)

                ' All three adapters hold the same connection object, so the first Close closes it
                ' and the later calls find it already closed.
                therapistsTa.Connection.Close()
                patientsTa.Connection.Close()
                exorprogramsTa.Connection.Close()
            Catch ex As System.Exception
                ' Only the programs adapter is checked because the shared connection came from it;
                ' the error is shown, not rethrown, so PrepareAllData carries on.
                If exorprogramsTa IsNot Nothing Then exorprogramsTa.Connection.Close()
                MsgBox("GetAllData error:" & vbCrLf & "(" & ex.Message & ")", MsgBoxStyle.Critical, "Feil")
            End Try
        End Sub
        ''' <summary>
        ''' Writes only tbl_ExorPrograms back to the main database, on a fresh adapter and
        ''' connection, each time the form raises DataHaveChanged. An Update failure is shown in a
        ''' message box and the connection is still closed afterwards.
        ''' </summary>
        Private Sub SaveAllData()
            Try
                Dim connStr As String = GetConnectionString()

                Dim exprs As New AlraVioDataSetTableAdapters.tbl_ExorProgramsTableAdapter
                exprs.RepairNewIDs = True
                exprs.Connection.ConnectionString = connStr
                exprs.Connection.Open()
                Try
                    exprs.Update(_CustomersForm.AlraVioDataSet.tbl_ExorPrograms)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                exprs.Connection.Close()
            Catch ex As System.Exception
                MsgBox("SaveAllData error:" & vbCrLf & "(" & ex.Message & ")", MsgBoxStyle.Critical, "Feil")
            End Try
        End Sub

        ''' <summary>
        ''' Returns False if any of the six paths is empty; only when all are set does it test that
        ''' the four files and two folders exist. An exception in those tests is shown, and the
        ''' result keeps what was set before it.
        ''' </summary>
        Private Function CheckEnviroment() As Boolean
            CheckEnviroment = True

            If Len(Variabler.SystemFile) = 0 Then CheckEnviroment = False
            If Len(Variabler.DataFile) = 0 Then CheckEnviroment = False

            If Len(Variabler.PostFile) = 0 Then CheckEnviroment = False

            If Len(Variabler.ExorFile) = 0 Then CheckEnviroment = False
            If Len(Variabler.WorkingDirectory) = 0 Then CheckEnviroment = False

            If Len(Variabler.AlravioDirectory) = 0 Then CheckEnviroment = False

            If CheckEnviroment Then
                Try


                    If Not IO.File.Exists(Variabler.DataFile) Then CheckEnviroment = False
                    If Not IO.File.Exists(Variabler.SystemFile) Then CheckEnviroment = False

                    If Not IO.File.Exists(Variabler.PostFile) Then CheckEnviroment = False

                    If Not IO.File.Exists(Variabler.ExorFile) Then CheckEnviroment = False

                    If Not IO.Directory.Exists(Variabler.WorkingDirectory) Then CheckEnviroment = False
                    If Not IO.Directory.Exists(Variabler.AlravioDirectory) Then CheckEnviroment = False

                Catch ex As System.Exception
                    MsgBox("CheckConfig" & vbCrLf & ex.Message)
                End Try
            End If

        End Function

        ''' <summary>
        ''' Jet OLEDB string for the main data file, opened through the workgroup file in
        ''' Variabler.SystemFile; GetPostConnString differs only in data file and database password.
        ''' </summary>
        Private Function GetConnectionString() As String
            Return "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                    "Data Source='" & Variabler.DataFile & "';" & _
                   "Password=<USER_PASSWORD>;" & _
                   "Jet OLEDB:System Database='" & Variabler.SystemFile & "';" & _
                   "Jet OLEDB:Database Password=<DATABASE_PASSWORD>;" & _
                   "User ID=<USER_ID>;"
        End Function

        Private Function GetPostConnString() As String
            Return "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                "Data Source='" & Variabler.PostFile & "';" & _
               "Password=<USER_PASSWORD>;" & _
               "Jet OLEDB:System Database='" & Variabler.SystemFile & "';" & _
               "Jet OLEDB:Database Password=<POST_DATABASE_PASSWORD>;" & _
               "User ID=<USER_ID>;"
        End Function

        Public Sub New()
            MyBase.New()
        End Sub


        Private Sub _CustomersForm_DataHaveChanged() Handles _CustomersForm.DataHaveChanged
            SaveAllData()
        End Sub

        ''' <summary>
        ''' Clears the reference before raising UserFinished, so a handler calling GetHWND gets 0
        ''' and a later PrepareAllData builds a new form.
        ''' </summary>
        Private Sub _CustomersForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles _CustomersForm.FormClosed
            _CustomersForm = Nothing
            RaiseEvent UserFinished()
        End Sub

        Public WriteOnly Property SetDataFile As String
            Set(ByVal value As String)
                Variabler.DataFile = value
            End Set
        End Property

        Public WriteOnly Property SetExorFile As String
            Set(ByVal value As String)
                Variabler.ExorFile = value
            End Set
        End Property

        Public Property SetWorkingDirectory As String
            Get
                Return Variabler.WorkingDirectory
            End Get
            Set(ByVal value As String)
                Variabler.WorkingDirectory = value
            End Set
        End Property

        Public Property SetAlraVioDirectory As String
            Get
                Return Variabler.AlravioDirectory
            End Get
            Set(ByVal value As String)
                ' Adds a trailing backslash so file names can be appended, e.g. "C:\AlraVio" becomes
                ' "C:\AlraVio\". An empty value stays empty, so CheckEnviroment still rejects it.
                If Len(value) > 0 Then
                    If Not Right(value, 1) = "\" Then value = value & "\"
                End If

                Variabler.AlravioDirectory = value
            End Set
        End Property

        Public WriteOnly Property SetUserID As Integer
            Set(ByVal value As Integer)
                Variabler.UserID = value
            End Set
        End Property

        Public WriteOnly Property SetCustomerNumber As Integer
            Set(ByVal value As Integer)
                ' Stored as text: 42 becomes "42", which PrepareAllData passes to the form's
                ' CustomerID.
                Variabler.CustomerNumber = value.ToString
            End Set
        End Property

        Public Property SetSystemFile As String
            Get
                Return Variabler.SystemFile
            End Get
            Set(ByVal value As String)
                Variabler.SystemFile = value
            End Set
        End Property

        Public Property SetPostPlaceFile As String
            Get
                Return Variabler.PostFile
            End Get
            Set(ByVal value As String)
                Variabler.PostFile = value
            End Set
        End Property

        Public WriteOnly Property SetMotherHWND As Integer
            Set(value As Integer)
                _motherHWND = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the form's window handle as a 32-bit number, or 0 when no form exists or it has
        ''' closed.
        ''' </summary>
        Public ReadOnly Property GetHWND As Integer
            Get
                If _CustomersForm Is Nothing Then Return 0
                Return _CustomersForm.Handle.ToInt32
            End Get
        End Property

        Private WithEvents _BrowserForm As BrowseExorForm = Nothing
        Private _browserFormFileName As String = ""

        ''' <summary>
        ''' ShowDialog blocks until the dialog closes; a file chosen meanwhile arrives through
        ''' ExorFileSelected into _browserFormFileName. The field is read, then reset to "", so a
        ''' later call with no choice returns "" rather than the previous name.
        ''' </summary>
        Private Function BrowseExor() As String

            Try

                _BrowserForm = New BrowseExorForm
                _BrowserForm.ShowDialog()
                _BrowserForm = Nothing
            Catch ex As Exception
                MsgBox("Feil i funksjonen BrowseExor" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Feil")
            End Try

            Dim er As String = _browserFormFileName
            _browserFormFileName = ""
            Return er
        End Function

        Private Sub _BrowserForm_ExorFileSelected(ByVal _fileName As String) Handles _BrowserForm.ExorFileSelected
            _browserFormFileName = _fileName
        End Sub

    End Class
End Namespace
