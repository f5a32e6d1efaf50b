' Wraps a COM burner object created from a fixed CLSID. When constructed, it reads three facts
' from that object: whether a recordable drive is present, that drive's path, and the staging
' folder that files are copied into before burning. The constructor runs these steps in order
' because each query needs the interface, and the drive path is fetched only after a recorder is
' reported. Callers then read the results through properties and call Burn with a window handle.
' Any failure during construction surfaces as an exception.
Imports System.Runtime.InteropServices

Namespace BrennCD.SimpleBurn
Class SBBurn


    Private SBICDBurn As ICDBurn
    Private SBDisposedVal As Boolean = False
    Private SBRecordableDrive As Boolean
    Private SBriveLetter As String
    Private SBStageFolder As String


    Public Sub New()
        ' If the interface cannot be obtained, construction is aborted, so every constructed
        ' instance holds it.
        If Not CreateInterface() Then
            Throw New Exception("Cannot Create ICDBurn Interface")
        End If
        SBRecordableDrive = SBRecorderAvailable()
        If SBRecordableDrive Then
            SBriveLetter = SBGetDriveLetter()
        End If
        ' Without a recorder the drive path stays Nothing, but the staging folder is still looked
        ' up.
        SBStageFolder = GetBurnStagingAreaFolder()
    End Sub

    Protected Overloads Sub Dispose(ByVal disposing As Boolean)
        If Not Me.SBDisposedVal Then
            If disposing Then
                If SBICDBurn IsNot Nothing Then
                    ' FinalReleaseComObject drops every reference the runtime wrapper holds, not
                    ' just one. The field is cleared so the object is released only once.
                    Marshal.FinalReleaseComObject(SBICDBurn)
                    SBICDBurn = Nothing
                End If
            End If
        End If
        Me.SBDisposedVal = True

    End Sub

    Public ReadOnly Property SBHasRecordableDrive() As Boolean
        Get
            Return SBRecordableDrive
        End Get
    End Property

    Public ReadOnly Property SBRecorderDrivePath() As String
        Get
            Return SBriveLetter
        End Get
    End Property

    Public ReadOnly Property SbStageAreaFolderPath() As String
        Get
            Return SBStageFolder
        End Get
    End Property

    ''' <summary>
    ''' Passes the caller's window handle to the COM object and returns its status cast to
    ''' ImapiErrorValues.
    ''' </summary>
    Public Function Burn(ByVal h As IntPtr) As ImapiErrorValues

        Return SBICDBurn.SBBurn(h)

    End Function

    Private Function CreateInterface() As Boolean
        Dim clsidICDBurn As Guid = New Guid("FBEB8A05-BEEE-4442-804e-409d6c4515e9")
        Dim iidICDBurn As New Guid("3d73a659-e5d0-4d42-afc0-5121ba425c8d")
        Dim TypICDBurn As Type
        TypICDBurn = Type.GetTypeFromCLSID(clsidICDBurn)
        If TypICDBurn Is Nothing Then
            Throw New Exception("Operating System Not Supported")
        End If

        Dim objICDBurn As Object = Nothing
        objICDBurn = Activator.CreateInstance(TypICDBurn)
        SBICDBurn = CType(objICDBurn, ICDBurn)
        ' Clearing the local variable leaves the field as the only managed reference to the
        ' wrapper.
        objICDBurn = Nothing

        Dim ReturnVal As Boolean

        If Not SBICDBurn Is Nothing Then

            ReturnVal = True
        Else
            MessageBox.Show("Cannot Create Interface")
            ReturnVal = False
        End If

        Return ReturnVal

    End Function

    Private Function SBRecorderAvailable() As Boolean

        If SBICDBurn Is Nothing Then
            Return False
        End If

        Dim IsAvailable As Integer = 0

        SBICDBurn.SBRecordableDrivePresent(IsAvailable)
        ' The COM call fills an integer flag, and any nonzero value counts as present: 1 gives
        ' True and 0 gives False.
        Return Convert.ToBoolean(IsAvailable)
    End Function

    Private Function SBGetDriveLetter() As String
        If Not Me.SBHasRecordableDrive Then
            Return "No Available Drive"
        End If
        If SBICDBurn Is Nothing Then
            Throw New Exception("ICDBurn is nothing!")
        End If

        ' A four-character buffer is passed for the path, and trailing null characters are
        ' stripped below. For example, a filled "E:\" followed by one null comes back as "E:\".
        Dim DriveLetter As String = Space(4)
        Dim Status As UInteger = SBICDBurn.GetRecorderDriveLetter(DriveLetter, 4)
        If Status <> 0 Then

            ' Nonzero statuses are named through the enum, so &H80040213 gives a message ending in
            ' DeviceNotPresent. An undefined code shows as its decimal number.
            Dim value As ImapiErrorValues = CType(Status, ImapiErrorValues)
            Throw New Exception("Error Returned By IMAPI " & Convert.ToString(value))
        End If
        DriveLetter = DriveLetter.TrimEnd(ControlChars.NullChar)
        Return DriveLetter

    End Function

    <DllImport("shell32.dll", EntryPoint:="SHGetFolderPathW", CallingConvention:=CallingConvention.StdCall)> _
    Private Shared Function SHGetFolderPath(ByVal hWnd As Integer, ByVal nFolder As Integer, _
         ByVal nToken As Integer, ByVal dwFlags As Integer, _
         <MarshalAs(UnmanagedType.LPWStr)> ByVal lpszPath As String) As Boolean
    End Function


    Private Function GetBurnStagingAreaFolder() As String
        ' This Function Uses The CSIDL_CDBURN_AREA Value Of The windows.h
        ' SHGetFolderPath API To Determine The Path Of The Temporary CD Staging Area
        ' Note That This Function Only Works With Win2000 And Up

        Dim AreaPath As String
        Dim OS As OperatingSystem = Environment.OSVersion
        If OS.Platform <> PlatformID.Win32NT And OS.Version.Major < 5 And OS.Version.Minor < 1 Then
            Throw New Exception("Unsupported Operating System")
        End If

        AreaPath = Space(260)
        ' On success the buffer is trimmed, its last character is cut and a backslash is appended,
        ' so callers can join a file name directly. On failure the method returns the field
        ' unchanged, which is Nothing during construction; frmInterface turns that into an empty
        ' string.
        If SHGetFolderPath(0, &H3B, 0, 0, AreaPath) = 0 Then
            AreaPath = AreaPath.Trim
            AreaPath = AreaPath.Substring(0, AreaPath.Length - 1)
            SBStageFolder = AreaPath & "\"
        End If
        Return SBStageFolder

    End Function


    ''' <summary>
    ''' Status codes are kept as UInt32 so the high-bit HRESULT values fit. CType followed by
    ''' Convert.ToString turns a defined code into its member name for messages.
    ''' </summary>
    Public Enum ImapiErrorValues As UInt32
        Ok = 0
        [False] = 1
        PropertiesIgnored = &H80040200UI
        BufferTooSmall = &H80040201UI
        NotOpened = &H8004020BUI
        NotInitialized = &H8004020CUI
        UserAbort = &H8004020DUI
        [Generic] = &H8004020EUI
        MediumNotPresent = &H8004020FUI
        MediumInvalidType = &H80040210UI
        DeviceNoProperties = &H80040211UI
        DeviceNotAccessible = &H80040212UI
        DeviceNotPresent = &H80040213UI
        DeviceInvalidType = &H80040214UI
        InitializeWrite = &H80040215UI
        InitializeEndWrite = &H80040216UI
        FileSystem = &H80040217UI
        FileAccess = &H80040218UI
        DiskInfo = &H80040219UI
        TrackNotOpen = &H8004021AUI
        TrackOpen = &H8004021BUI
        DiskFull = &H8004021CUI
        BadJolietName = &H8004021DUI
        InvalidImage = &H8004021EUI
        NoActiveFormat = &H8004021FUI
        NoActiveRecorder = &H80040220UI
        WrongFormat = &H80040221UI
        AlreadyOpen = &H80040222UI
        WrongDisk = &H80040223UI
        FileExists = &H80040224UI
        StashInUse = &H80040225UI
        DeviceStillInUse = &H80040226UI
        LossOfStreaming = &H80040227UI
        CompressedStash = &H80040228UI
        EncryptedStash = &H80040229UI
        NotEnoughDiskForStash = &H8004022AUI
        RemovableStash = &H8004022BUI
        CannotWriteToMedia = &H8004022CUI
        TrackNotBigEnough = &H8004022DUI
        BootImageAndNonBlankDisk = &H8004022EUI
    End Enum

End Class
End Namespace
