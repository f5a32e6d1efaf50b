Imports Microsoft.Win32

Namespace GalleTia
''' <summary>
''' Where the two Exor programs are installed, as Windows records them under App Paths in the registry.
''' </summary>
Module Registeret
    Private Const AppPaths As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\"

    ''' <summary>The install folder of ExorLive's web wrapper, or "" when it is not installed.</summary>
    Friend Function FinnExorLive() As String
        Return LesVerdi(AppPaths & "ExorLive.Client.WebWrapper.exe", "Path")
    End Function

    ''' <summary>The full path of the Exor 3 program, or "" when it is not installed.</summary>
    Friend Function FinnExor() As String
        Return LesVerdi(AppPaths & "Exor.exe", "")
    End Function

    Private Function LesVerdi(nokkel As String, navn As String) As String
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(nokkel)
            If key Is Nothing Then Return ""
            Return CStr(key.GetValue(navn, ""))
        End Using
    End Function
End Module

''' <summary>
''' The Exor path the user has chosen, kept in ExorPath.txt in the AlraVio folder.
''' </summary>
Module ExorPathTekstfil
    Private Const FilNavn As String = "ExorPath.txt"

    ''' <summary>The first line of the file, or "" when there is no file.</summary>
    Friend Function LesInnhold() As String
        Dim fil As String = Variabler.AlravioDirectory & FilNavn
        If Not IO.File.Exists(fil) Then Return ""
        Dim linjer() As String = IO.File.ReadAllLines(fil)
        If linjer.Length = 0 Then Return ""
        Return linjer(0).Trim()
    End Function
End Module
End Namespace
