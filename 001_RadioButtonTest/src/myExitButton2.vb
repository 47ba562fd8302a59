' Defines a button that, when clicked, closes the form assigned to its ParentForm property rather
' than one found from its parents. On creation it sets its text to Close and its size to 75 by 23.
Imports MicroFour.StrataFrame.UI.Windows.Forms

Namespace RadioButtonTest
<ToolboxBitmap(GetType(System.Windows.Forms.Button))> _
Public Class myExitButton2
    Inherits Button
    Private _parentForm As System.Windows.Forms.Form

    Public Property ParentForm() As System.Windows.Forms.Form
        Get
            Return _parentForm
        End Get
        Set(ByVal value As System.Windows.Forms.Form)
            _parentForm = value
        End Set
    End Property

    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        Me.Text = "Close"
        Me.Width = 75
        Me.Height = 23
    End Sub


    Protected Overrides Sub OnClick(e As System.EventArgs)
        MyBase.OnClick(e)

        ' ParentForm is Nothing until a caller assigns it, so an unassigned button closes nothing.
        If Not ParentForm Is Nothing Then
            ParentForm.Close()
        End If
    End Sub
End Class
End Namespace
