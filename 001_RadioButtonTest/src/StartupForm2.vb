Imports System.Threading

Namespace RadioButtonTest
Public Class StartupForm2
	Inherits System.Windows.Forms.Form

	Public Shared Sub Main()
		' Windows Forms needs a single-threaded apartment on this thread.
		Thread.CurrentThread.ApartmentState = ApartmentState.STA

		' Shows FrmRadioButton, not this form; returns once it closes.
		Application.Run(New FrmRadioButton())
	End Sub

#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#End Region

End Class
End Namespace
