' Entry point that marks the thread single-threaded apartment, then runs FrmPictureBox as the main
' window.
Partial Public Class _Deleted
    Private imageNumber As Integer

    <System.STAThread()> _
    Public Shared Sub Main()
        System.Threading.Thread.CurrentThread.ApartmentState = Threading.ApartmentState.STA
        ' Blocks in the message loop until this form closes.
        System.Windows.Forms.Application.Run(New FrmPictureBox)
    End Sub

End Class
