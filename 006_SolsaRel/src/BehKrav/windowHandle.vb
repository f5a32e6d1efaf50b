' Wraps a raw window handle in an IWin32Window so that a native window can be passed as the owner
' argument of Form.Show.
Namespace BehKrav

Public Class windowHandle
    Implements IWin32Window
    Private ReadOnly m_handleValue As IntPtr
    Public Sub New(ByVal handleValue As IntPtr)
        m_handleValue = handleValue
    End Sub
    Public ReadOnly Property Handle As System.IntPtr Implements IWin32Window.Handle
        Get
            Return m_handleValue
        End Get
    End Property

End Class

End Namespace
