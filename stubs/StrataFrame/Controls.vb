' Stand-in for the MicroFour.StrataFrame Windows Forms controls that the forms use.
Namespace MicroFour.StrataFrame.UI.Windows.Forms

    Public Class StandardForm
        Inherits System.Windows.Forms.Form
    End Class

    Public Class Button
        Inherits System.Windows.Forms.Button

        Public Property ParentContainer As System.Windows.Forms.ContainerControl
    End Class

    Public Class RadioButton
        Inherits System.Windows.Forms.RadioButton

        Public Property MyValue As Object
        Public Property MyValueInitialized As Boolean
        Public Property ParentContainer As System.Windows.Forms.ContainerControl
    End Class

    Public Class RadioButtonGroup
        Inherits System.Windows.Forms.GroupBox

        Public Property BusinessObjectEvaluated As Boolean

        ''' <summary>
        ''' The MyValue of the checked RadioButton in the group. Setting it checks the RadioButton
        ''' whose initialized MyValue equals it, and none where none does.
        ''' </summary>
        Public Property Value As Object
            Get
                For Each item As RadioButton In Controls.OfType(Of RadioButton)()
                    If item.Checked Then Return item.MyValue
                Next
                Return Nothing
            End Get
            Set(ByVal value As Object)
                For Each item As RadioButton In Controls.OfType(Of RadioButton)()
                    item.Checked = item.MyValueInitialized AndAlso Object.Equals(item.MyValue, value)
                Next
            End Set
        End Property
    End Class

End Namespace
