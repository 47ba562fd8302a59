' Entry point that sets the main thread to a single-threaded apartment, then runs a FrmRadioButton
' window until it closes.
Option Explicit On 

Imports System

Namespace RadioButtonTest
	Partial Public Class StartupForm

		Public Sub New()
			MyBase.New
			'
			' Required for Windows Form Designer support
			'
			Me.InitializeComponent
		End Sub

		Public Shared Sub Main()
			' Windows Forms needs STA, so this must be set before Application.Run starts the
			' message loop.
			System.Threading.Thread.CurrentThread.ApartmentState = System.Threading.ApartmentState.STA
			System.Windows.Forms.Application.Run(New FrmRadioButton)
		End Sub

	End Class

End Namespace
