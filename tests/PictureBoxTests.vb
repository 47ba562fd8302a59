Imports System.IO
Imports PictureBoxTest
Imports Xunit

Public Class PictureBoxTests

    <Fact>
    Public Sub ClicksCycleThroughTheImagesFolder()
        ' The program reads images/ under the working directory: start it from the part's folder.
        Directory.SetCurrentDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "003_PictureBoxTest", "src"))
        Using form As New FrmPictureBox()
            form.Show()
            Assert.Equal("PictureBoxTest", form.Text)
            Dim picture As Label = CType(Find(form, "picImage"), Label)
            ' image0 is red, image1 green, image2 blue.
            For Each expected As Color In {Color.Red, Color.Lime, Color.Blue, Color.Red}
                Click(picture)
                Assert.Equal(expected.ToArgb(), CType(picture.Image, Bitmap).GetPixel(0, 0).ToArgb())
            Next
        End Using
    End Sub

End Class
