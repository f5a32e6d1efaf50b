' Polls the removable drives on a background thread and raises DetectEvent when one appears or
' disappears. StartDetection takes a snapshot of the current drives and starts the thread.
' ThreadTask sleeps, reads the drives again and compares them with the snapshot. On a change it
' replaces the snapshot and raises the event on that worker thread, so handlers run off the
' caller's thread. StopDetection, and Dispose through it, only set a flag, which the loop sees
' after its current sleep.
Imports System.Threading
Imports Sikkerhetskopi.Variabler

Namespace Drives.Events
Public Class DetectRemovableDevices
    Event DetectEvent As DetectEventHandler

    ''' <summary>
    ''' Sleep in milliseconds before each poll; a new value takes effect on the next pass of the
    ''' loop.
    ''' </summary>
    Private _millisecBetweenCheck As Integer = 3000

    Private _driveThread As Thread
    Private _startDriveLetters As ArrayList
    Private _stopDetection As Boolean = False

    Public Property MillisecBetweenCheck() As Integer
        Get
            Return _millisecBetweenCheck
        End Get
        Set(ByVal value As Integer)
            _millisecBetweenCheck = value
        End Set
    End Property

    Public Sub StartDetection()
        ' The snapshot is taken before the thread starts, so drives already present at start never
        ' raise an event.
        _startDriveLetters = GetRemovableDriveLetters()

        _driveThread = New Thread(AddressOf ThreadTask)
        _driveThread.IsBackground = True

        _stopDetection = False
        _driveThread.Start()
    End Sub

    Public Sub StopDetection()
        _stopDetection = True
    End Sub

    Private Sub ThreadTask()
        Dim driveLetters As ArrayList

        Do
            Thread.Sleep(_millisecBetweenCheck)

            ' A second StartDetection replaces _driveThread, so the older thread sees it is no
            ' longer current and exits instead of polling alongside the new one.
            If _stopDetection OrElse Thread.CurrentThread IsNot _driveThread Then
                Exit Do
            End If

            ' Equal counts go to the added branch, so a drive swapped for another between polls is
            ' reported as added and the one it replaced gets no event: snapshot E, poll F gives an
            ' added event for F and the snapshot becomes F.
            driveLetters = GetRemovableDriveLetters()


            'Ny enhet koblet til
            If driveLetters.Count >= _startDriveLetters.Count Then
                Dim foundDrive As Boolean = False
                Dim foundDriveLetters As ArrayList = Nothing

                For Each drive As String In driveLetters
                    Dim fnd As Boolean = False

                    For Each start As String In _startDriveLetters
                        If drive = start Then
                            fnd = True
                            Exit For
                        End If
                    Next

                    If Not (fnd) Then
                        If foundDriveLetters Is Nothing Then
                            foundDriveLetters = New ArrayList
                        End If
                        foundDriveLetters.Add(drive)

                        foundDrive = True
                        ' Stops at the first new drive, so the event lists one root even if
                        ' several appeared in one interval; snapshot E and poll E, F, G reports
                        ' only F, yet the snapshot still becomes E, F, G.
                        Exit For
                    End If
                Next


                If foundDrive Then
                    _startDriveLetters = driveLetters
                    Dim driveEventArg As New DetectEventArgs()
                    driveEventArg.DriveRootPath = foundDriveLetters
                    driveEventArg.DriveAdded = True
                    RaiseEvent DetectEvent(Me, driveEventArg)
                End If


                'Enhet fjernet
            ElseIf driveLetters.Count < _startDriveLetters.Count Then
                Dim foundDrive As Boolean = False
                Dim foundDriveLetters As ArrayList = Nothing

                For Each start As String In _startDriveLetters
                    Dim fnd As Boolean = False

                    For Each drive As String In driveLetters
                        If drive = start Then
                            fnd = True
                            Exit For
                        End If
                    Next

                    If Not (fnd) Then
                        If foundDriveLetters Is Nothing Then
                            foundDriveLetters = New ArrayList
                        End If
                        foundDriveLetters.Add(start)

                        foundDrive = True
                        ' Likewise only the first missing root is reported, and the snapshot then
                        ' takes the smaller list.
                        Exit For
                    End If
                Next


                If foundDrive Then
                    _startDriveLetters = driveLetters
                    Dim driveEventArg As New DetectEventArgs()
                    driveEventArg.DriveRootPath = foundDriveLetters
                    driveEventArg.DriveAdded = False
                    RaiseEvent DetectEvent(Me, driveEventArg)
                End If
            End If
        Loop While Not _stopDetection
    End Sub

    ''' <summary>
    ''' The poll loop compares the returned strings with = against the snapshot, so entries must
    ''' come back in the same form on every call.
    ''' </summary>
    Public Function GetRemovableDriveLetters() As ArrayList
        Dim _removableDrives As New ArrayList

        _removableDrives = Maskin.GetRemovableDriveLetters
        Return _removableDrives
    End Function

    Public Sub Dispose()
        StopDetection()
    End Sub

End Class
End Namespace
