' Defines a button that closes whichever form contains it when clicked, finding that form at click
' time. On creation it sets its text to Exit and its size to 75 by 23.
Imports MicroFour.StrataFrame.UI.Windows.Forms

Namespace RadioButtonTest
<ToolboxBitmap(GetType(System.Windows.Forms.Button))> _
Public Class myExitButton
    Inherits Button

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        ' The base call runs first, so Click subscribers run before the form closes.
        MyBase.OnClick(e)

        Dim myParentForm As System.Windows.Forms.Form
        myParentForm = GetParentForm()
        If Not myParentForm Is Nothing Then
            myParentForm.Close()
        End If
    End Sub

    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        Me.Width = 75
        Me.Height = 23
        Me.Text = "Exit"
    End Sub

    ''' <summary>
    ''' Returns the nearest Form among the parents, or Nothing.
    ''' </summary>
    Private Function GetParentForm()
        Return Me.FindForm()
    End Function

End Class 
End Namespace
