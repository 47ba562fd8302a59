Imports SimpleEventExample
Imports Xunit

Public Class SimpleEventExampleTests

    <Fact>
    Public Sub ClickOnLabelShowsMessage()
        Using form As New FrmSimple()
            form.Show()
            Assert.Equal("SimpleEventExample", form.Text)
            Dim label As Control = Find(form, "lblOutput")
            Assert.Equal("Click Me!", label.Text)
            ' The box has an empty caption and a single OK button; the label is clicked through
            ' OnClick because labels have no PerformClick.
            Assert.Equal("Label was clicked||OK|False", AnswerMessageBox("OK", Sub() Click(label)))
        End Using
    End Sub

End Class
