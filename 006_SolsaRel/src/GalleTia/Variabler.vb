Namespace GalleTia
''' <summary>
''' The values WrapperIF's setters hand on, shared by the wrapper, the Customers window and the configuration
''' window for the life of the process.
''' </summary>
Module Variabler
    Friend BrukExorLive As Boolean = False
    Friend BrukExorLokal As Boolean = False
    ''' <summary>Set by the configuration window: True when the user closed it with OK.</summary>
    Friend OkValgt As Boolean = False
    ''' <summary>The patient's id as text; "0" until the caller sets one.</summary>
    Friend CustomerNumber As String = "0"
    Friend UserID As Integer = 0
    Friend DataFile As String = ""
    Friend SystemFile As String = ""
    Friend PostFile As String = ""
    Friend ExorFile As String = ""
    Friend WorkingDirectory As String = ""
    Friend AlravioDirectory As String = ""
End Module
End Namespace
