Option Explicit On
Option Strict On

Imports System.ComponentModel

Public Class FrmPictureBox

    ' Keep track of the current image number
    Private imageNumber As Integer = -1

    ' The main entry point for the application.
    <STAThread()> Public Shared Sub Main()
        Application.Run(New FrmPictureBox())
    End Sub

    Public Sub New()
        MyBase.New()

        ' Required for Windows Form Designer support
        InitializeComponent()
    End Sub

    ' The image drawn in the picture box responds to the Click event to 
    ' traverse through the list of images
    Private Sub picImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picImage.Click
        ' Starting from -1, the first click shows image0, and later clicks cycle 1, 2, 0 again.
        imageNumber = (imageNumber + 1) Mod 3
        ' The image shown before is released once the next one is up, which frees its file.
        Dim previousImage As System.Drawing.Image = picImage.Image
        ' The path depends on the working directory, not the program's folder, as in
        ' images\image1.bmp.
        picImage.Image = System.Drawing.Image.FromFile _
                (System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), _
                    "images", "image" & imageNumber & ".bmp"))
        If Not previousImage Is Nothing Then previousImage.Dispose()
    End Sub
End Class
