' Wraps a raw window handle as an IWin32Window, so a numeric handle can be passed where Windows
' Forms expects an owner window.
Imports System.Windows.Forms

Namespace TakstregisterImport
Public Class windowHandle
    Implements IWin32Window

    Private ReadOnly m_handleValue As IntPtr

    Public Sub New(ByVal handleValue As IntPtr)
        m_handleValue = handleValue
    End Sub

    Public ReadOnly Property Handle As IntPtr Implements IWin32Window.Handle
        Get
            Return m_handleValue
        End Get
    End Property
End Class
End Namespace
