' Switches the Windows default printer to the named one by launching printui.dll through rundll32
' with the /y /n switches.
Namespace Printers
<ComClass(Printers.ClassId, Printers.InterfaceId, Printers.EventsId)> _
Public Class Printers

#Region "COM GUIDs declared as constants for easier readability"

    Public Const ClassId As String = "2ED2092C-D5E4-4C0A-AEED-068538C11FE8"
    Public Const InterfaceId As String = "A9E0511D-6BAD-4F46-9666-22D5E0911447"
    Public Const EventsId As String = "BECA86EB-5AD4-4A6A-A1BF-7A514FCCAABC"

#End Region

#Region "Skriver"

    Public Sub ChangeWindowsDefaultPrinter(ByVal SelectedPrinter As String)

        If SelectedPrinter IsNot Nothing Then
            ' Embedded quotes are stripped so the name can sit inside one pair of quotes on the
            ' command line. For example, My "Laser" becomes My Laser.
            SelectedPrinter = SelectedPrinter.Replace("""", "")
        End If
        ' Shell starts the process without waiting, so the change may not yet be in effect when
        ' this method returns.
        Shell(String.Format("rundll32 printui.dll,PrintUIEntry /y /n ""{0}""", SelectedPrinter), AppWinStyle.MinimizedFocus)

    End Sub

#End Region

End Class
End Namespace
