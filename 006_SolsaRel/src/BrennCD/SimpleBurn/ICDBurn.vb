Imports System.Runtime.InteropServices

Namespace BrennCD.SimpleBurn
''' <summary>
''' The shell's CD burner interface (IID_ICDBurn), in its vtable order: GetRecorderDriveLetter, Burn,
''' HasRecordableDrive. Each returns its HRESULT.
''' </summary>
<ComImport(), Guid("3d73a659-e5d0-4d42-afc0-5121ba425c8d"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)> _
Interface ICDBurn

    <PreserveSig()> _
    Function GetRecorderDriveLetter(<MarshalAs(UnmanagedType.LPWStr)> ByVal pszDrive As String, ByVal cch As UInteger) As UInteger

    <PreserveSig()> _
    Function SBBurn(ByVal hWnd As IntPtr) As UInteger

    <PreserveSig()> _
    Function SBRecordableDrivePresent(ByRef fHasRecorder As Integer) As Integer

End Interface
End Namespace
