Namespace Drives.Events
    ''' <summary>
    ''' DetectRemovableDevices raises DetectEvent through this, with the drive that came or went.
    ''' </summary>
    Public Delegate Sub DetectEventHandler(ByVal sender As Object, ByVal e As DetectEventArgs)
End Namespace
