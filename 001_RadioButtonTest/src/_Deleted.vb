' Starts the program by running a new FrmRadioButton form as its main window.
Option Strict On
Imports System.Windows.Forms

Namespace RadioButtonTest
Partial Public Class _Deleted
    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on its UI thread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New FrmRadioButton)
    End Sub

    Public Sub New()
        CType(CObj(Me), FrmRadioButton).InitializeComponent()
    End Sub

End Class
End Namespace
