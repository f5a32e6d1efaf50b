' Exposes to COM the running assembly's version and the runtime version as strings, and accepts a
' window handle from the host. The nested windowHandle wraps a raw handle so it can be passed
' where an IWin32Window owner is expected.
Imports System.Reflection

''' <summary>
''' The three GUID constants fix the COM class, interface and event identities. Changing them breaks
''' clients registered against the old values.
''' </summary>
<ComClass(KomponentVersjon.ClassId, KomponentVersjon.InterfaceId, KomponentVersjon.EventsId)>
Public Class KomponentVersjon
    Public Const ClassId As String = "2abab5dc-c1a7-4fe0-a3b8-e75eb13a1854"
    Public Const InterfaceId As String = "c519f349-ca19-4c5c-a0ab-577c303f2415"
    Public Const EventsId As String = "9c21478f-55c0-4dc2-a36c-f1a32b3838d2"
	Private _motherHWND As Int32 = 0

	Public ReadOnly Property ATNVersjon As String
		Get
			Return Assembly.GetExecutingAssembly.GetName.Version.ToString
		End Get
	End Property
	Public ReadOnly Property ATNFrameworkVersjon As String
		Get
			Return Environment.Version.ToString
		End Get
	End Property
	Public WriteOnly Property SetMotherHWND As Integer
		Set(value As Integer)
			_motherHWND = value
		End Set
	End Property
	Public Class windowHandle
		Implements System.Windows.Forms.IWin32Window

		Private m_handleValue As IntPtr

		Public Sub New(ByVal handleValue As IntPtr)
			m_handleValue = handleValue
		End Sub

		Public ReadOnly Property Handle() As System.IntPtr _
		   Implements System.Windows.Forms.IWin32Window.Handle
			Get
				Return m_handleValue
			End Get
		End Property
	End Class
End Class
