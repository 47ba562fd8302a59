Partial Public Class FrmSimple

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub lblOutput_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Modal call: the form stays blocked until the message is dismissed.
        MessageBox.Show("Label was pressed")
    End Sub


End Class
