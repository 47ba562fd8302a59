''' <summary>
''' Runs itself as the application's window and shows a message whenever its label is clicked.
''' </summary>
Public Class FrmSimple

    Public Shared Sub Main()
        ' Blocks here until the form closes.
        Application.Run(New FrmSimple)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub lblOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOutput.Click
        MessageBox.Show("Label was clicked")
    End Sub

End Class
