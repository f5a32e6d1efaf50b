' Form that copies a main file and any extra files into the burn staging folder, hands them to the
' burner and then empties the folder. Load creates the SimpleBurn wrapper and records the drive
' path and staging folder. It disables the Burn and Eject buttons when any of these is missing, so
' the click handlers can rely on those fields. The owner fills the file fields through SetFil and
' AddFil before the form is shown. Eject drives the tray through MCI string commands.
Imports System.IO
Imports System.Runtime.InteropServices
Imports SolsaRel.BrennCD.SimpleBurn

Namespace BrennCD
Friend Class frmInterface

#Region " Windows Form Designer generated code "


    Private _sbburn As SimpleBurn.SBBurn = Nothing
    Private _cdDrive As String = ""
    Private _cdBurnPath As String = ""

    Private OppgFil As String = ""
    ''' <summary>
    ''' Extra files are keyed by their own path, so adding a repeated path throws.
    ''' </summary>
    Private ColOppgFil As New Collection

    Public WriteOnly Property SetFil() As String
        Set(ByVal Value As String)
            OppgFil = Value
        End Set
    End Property

    Public Sub AddFil(ByVal value As String)
        ColOppgFil.Add(value, value)
    End Sub

#End Region


    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonEject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject.Click

        Dim Driveletter As String = Me._cdDrive
        ' The recorder path is reduced to a bare letter because OpenCdDoor adds the colon itself;
        ' for example, "E:\" becomes "E".
        Driveletter = Driveletter.Replace("\", "").Replace(":", "")
        OpenCdDoor(Driveletter)
    End Sub

    Private Sub ButtonBurn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBurn.Click

        '07.09.06
        'sjekk først om oppgjørsfilla finnes. Avbryt om ikke
        If Not File.Exists(OppgFil) Then
            LabelMelding.Text = "Oppgjørsfil (" & OppgFil & ") ikke funnet. Avbryter brenning."
            LabelMelding.Visible = True
            Exit Sub
        End If

        Dim Fil As String
        ' Every file is checked before anything is copied, so a missing file leaves the staging
        ' folder untouched.
        For Each Fil In ColOppgFil
            If Not File.Exists(Fil) Then
                LabelMelding.Text = "Oppgjørsfil (" & Fil & ") ikke funnet. Avbryter brenning."
                LabelMelding.Visible = True
                Exit Sub
            End If
        Next


        Dim Cilfil As String = Me._cdBurnPath & Path.GetFileName(OppgFil)
        ' File.Copy does not overwrite. A file of the same name already in the staging folder, or
        ' two source files sharing a name, throws IOException, whose message the label shows.
        Try
            File.Copy(OppgFil, Cilfil)

            For Each Fil In ColOppgFil
                Dim FilCilfil As String = Me._cdBurnPath & Path.GetFileName(Fil)
                File.Copy(Fil, FilCilfil)
            Next

            ' Burn is called only when the main file actually arrived in the staging folder, with
            ' this form's handle as the parent window.
            If File.Exists(Cilfil) Then
                Me._sbburn.Burn(Me.Handle)
            End If
        Catch ex As Exception
            LabelMelding.Text = ex.Message
            LabelMelding.Visible = True
        Finally
            ' The folder is emptied after Burn returns or a copy or burn fails. Every file in it is
            ' deleted, not just the ones copied here.
            Dim dirInfo As New DirectoryInfo(Me._cdBurnPath)
            Dim files() As FileInfo = dirInfo.GetFiles()
            Dim fi As FileInfo
            For Each fi In files
                File.Delete(fi.FullName)
            Next
        End Try
    End Sub

    Private Sub frmInterface_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.lblVersjon.Text = "Versjon " & My.Application.Info.Version.ToString
        Me.lblFramework.Text = "Framework: " & Environment.Version.ToString

        ' Check if any recordable drives exist, create SimpleBurn interface
        Try
            ' 02.06.06 stemmer ikke
            Me.LabelCDstasjon.Text = ""

            ' The constructor throws when the burner interface or the operating system is
            ' unavailable. The Catch shows the message and disables both buttons.
            Me._sbburn = New SimpleBurn.SBBurn

        Catch ex As Exception
            MsgBox(ex.Message)
            Me.LabelMelding.Text = ex.Message
            Me.LabelMelding.Visible = True
            Me.ButtonBurn.Enabled = False
            Me.ButtonEject.Enabled = False
            Exit Sub
        End Try

        If Not Me._sbburn.SBHasRecordableDrive Then
            Me.LabelStasjonFunnet.Text = "CD-stasjon ikke funnet."
            Me.ButtonBurn.Enabled = False
            Me.ButtonEject.Enabled = False
        Else
            Me._cdDrive = Me._sbburn.SBRecorderDrivePath
            Me.LabelCDstasjon.Text = Me._cdDrive

            If Me._cdDrive.Trim.Length = 0 Then
                Me.LabelMelding.Text = "CD-stasjon ikke funnet. Avbryter brenning."
                Me.LabelMelding.Visible = True
                Me.ButtonBurn.Enabled = False
                Me.ButtonEject.Enabled = False
                Exit Sub
            End If

            ' SbStageAreaFolderPath can be Nothing when the folder lookup failed, so it is mapped
            ' to an empty string before trimming.
            Me._cdBurnPath = If(Me._sbburn.SbStageAreaFolderPath, "")
            If Me._cdBurnPath.Trim.Length = 0 Then
                Me.LabelMelding.Text = "CD-stasjon brenneområde ikke funnet. Avbryter brenning."
                Me.LabelMelding.Visible = True
                Me.ButtonBurn.Enabled = False
                Me.ButtonEject.Enabled = False
                Exit Sub
            End If

        End If
    End Sub

#Region "Appel"
    <DllImport("winmm.dll", EntryPoint:="mciSendStringA", _
       ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Private Shared Function mciSendString(ByVal lpstrCommand As _
                                   String, ByVal lpstrReturnString As String, _
                                       ByVal uReturnLength As Integer, _
                                       ByVal hwndCallback As Integer) As Integer
    End Function

    ''' <summary>
    ''' Sends three MCI commands in turn: open the drive as a cdaudio device under an alias, set its
    ''' door open, then close the alias. For letter E these are "open E: alias cd_drive_E type
    ''' cdaudio", "Set cd_drive_E Door Open" and "close cd_drive_E". The return buffers are Nothing
    ''' with length 0, so no reply text is requested, and the result codes are not read.
    ''' </summary>
    Private Sub OpenCdDoor(ByVal _DriveLetter As String)
        Dim _Driver As String = "cd_drive_" & _DriveLetter
        Dim _Open As String = "open " & _DriveLetter & ": alias " & _Driver & " type cdaudio"
        Dim _RetVal As String = Nothing
        Call mciSendString(_Open, _RetVal, 0, 0)
        _RetVal = "Set " & _Driver & " Door Open"
        _Open = Nothing ' Set Open To Nothing
        Call mciSendString(_RetVal, _Open, 0, 0)
        _Open = "close " & _Driver
        _RetVal = Nothing ' Set Return_Value To Nothing
        Call mciSendString(_Open, _RetVal, 0, 0) '// Close CD_Rom Device
    End Sub
#End Region

End Class
End Namespace
