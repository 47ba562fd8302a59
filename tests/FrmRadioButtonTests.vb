Imports RadioButtonTest
Imports Xunit

Public Class FrmRadioButtonTests

    <Fact>
    Public Sub DisplayShowsTheChosenBoxAndTheAnswer()
        Using form As New FrmRadioButton()
            form.Show()
            Assert.Equal("RadioButtonTest", form.Text)
            ' Clicking cmdDisplay opens a message box; AnswerMessageBox reports its text, caption,
            ' buttons and whether it has an icon, then presses the named button.
            Dim display As Button = CType(Find(form, "cmdDisplay"), Button)

            ' Nothing chosen: OK alone and no icon.
            Assert.Equal("This is Your Custom MessageBox|Custom MessageBox|OK|False", AnswerMessageBox("OK", AddressOf display.PerformClick))
            ' The label then names the button that closed the box.
            Assert.Equal("OK was pressed", Find(form, "lblDisplay").Text)

            ' The last choice in each group counts.
            For Each choice As String In {"radOkCancel", "radYesNo", "radError", "radQuestion"}
                CType(Find(form, choice), RadioButton).PerformClick()
            Next
            ' radYesNo replaces radOkCancel and radQuestion replaces radError, so the box offers
            ' Yes and No and shows an icon.
            Assert.Equal("This is Your Custom MessageBox|Custom MessageBox|Yes,No|True", AnswerMessageBox("No", AddressOf display.PerformClick))
            Assert.Equal("No was pressed", Find(form, "lblDisplay").Text)
        End Using
    End Sub

End Class
