' Adds two click handler methods with empty bodies to Form1, the form that AppMain registers.
Namespace RadioButtonTest
Public Class Form1

    Private Sub MyExitButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MyExitButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
End Namespace
