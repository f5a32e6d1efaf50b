' Carries one drive change to DetectEvent handlers: the roots that appeared or vanished in
' DriveRootPath, and in DriveAdded whether they were added (True) or removed (False).
Namespace Drives.Events
Public Class DetectEventArgs
    Private _DriveRootPath As ArrayList
    Private _DriveAdded As Boolean

    Public Property DriveRootPath As ArrayList
        Get
            Return Me._DriveRootPath
        End Get
        Set(ByVal value As ArrayList)
            Me._DriveRootPath = value
        End Set
    End Property

    Public Property DriveAdded As Boolean
        Get
            Return Me._DriveAdded
        End Get
        Set(ByVal value As Boolean)
            Me._DriveAdded = value
        End Set
    End Property
End Class
End Namespace
