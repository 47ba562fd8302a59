Imports MicroFour.StrataFrame.UI.Windows.Forms
Imports RadioButtonTest
Imports Xunit

Public Class AppTests

    <Fact>
    Public Sub MainSetsTheDataSourceAndOpensForm1()
        ' Runs this test assembly under mono in a separate process, with AppStart.Main as its
        ' entry point, so that the End in AppMain.Main cannot stop the test runner; standard
        ' output is redirected so the test can read what AppStart prints.
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(AppStart).Assembly.CodeBase).LocalPath & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child As Process = Process.Start(start)
            ' Waits at most 60 seconds; a child that has not exited by then is killed, so the test
            ' fails instead of hanging.
            Dim ended As Boolean = child.WaitForExit(60000)
            If Not ended Then child.Kill()
            Assert.True(ended)
            Assert.Equal(0, child.ExitCode)
            ' AppStart prints the application key, then each data source as title/database, then
            ' the main form's name.
            Assert.Equal("RadioButtonTest: SQL Connection/MyDatabase; Form1", child.StandardOutput.ReadToEnd().Trim())
        End Using
    End Sub

    <Fact>
    Public Sub RadioGroupValueFollowsTheCheckedButton()
        Using form As New Form1()
            form.Show()
            Dim group As RadioButtonGroup = CType(Find(form, "RadioButtonGroup1"), RadioButtonGroup)
            Dim one As RadioButton = CType(Find(form, "RadioButton1"), RadioButton)
            Dim two As RadioButton = CType(Find(form, "RadioButton2"), RadioButton)
            Assert.Null(group.Value)
            ' Value is the MyValue of the checked button, so these assertions hold only while
            ' Form1 gives RadioButton1 the value 1 and RadioButton2 the value 2.
            one.PerformClick()
            Assert.Equal(1, group.Value)
            two.PerformClick()
            Assert.Equal(2, group.Value)
            ' Both buttons sit in the same group, so checking the second one unchecks the first.
            Assert.False(one.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ExitButtonClosesForm1()
        Using form As New Form1()
            form.Show()
            Dim exitButton As Control = Find(form, "MyExitButton1")
            Assert.Equal("Exit", exitButton.Text)
            Assert.Equal(New Size(75, 23), exitButton.Size)
            CType(exitButton, myExitButton).PerformClick()
            Assert.True(form.IsDisposed)
        End Using
        ' Inside a container, the button closes the form that holds it.
        Using form As New Form(), panel As New Panel(), exitButton As New myExitButton()
            ' The button sits inside a Panel rather than directly on the form, so it has to reach
            ' the form through its container.
            panel.Controls.Add(exitButton)
            form.Controls.Add(panel)
            form.Show()
            exitButton.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesOnlyItsParentForm()
        Using form As New Form(), closeButton As New myExitButton2()
            form.Controls.Add(closeButton)
            form.Show()
            Assert.Equal("Close", closeButton.Text)
            closeButton.PerformClick()
            ' Until ParentForm is set, the click leaves the form open.
            Assert.False(form.IsDisposed)
            closeButton.ParentForm = form
            closeButton.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

End Class
