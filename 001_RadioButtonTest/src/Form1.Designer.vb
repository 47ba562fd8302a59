Namespace RadioButtonTest
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RadioButtonGroup1 = New MicroFour.StrataFrame.UI.Windows.Forms.RadioButtonGroup()
        Me.RadioButton1 = New MicroFour.StrataFrame.UI.Windows.Forms.RadioButton()
        Me.RadioButton2 = New MicroFour.StrataFrame.UI.Windows.Forms.RadioButton()
        Me.MyExitButton1 = New RadioButtonTest.myExitButton()
        Me.RadioButtonGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButtonGroup1
        '
        Me.RadioButtonGroup1.BusinessObjectEvaluated = True
        Me.RadioButtonGroup1.Controls.Add(Me.RadioButton1)
        Me.RadioButtonGroup1.Controls.Add(Me.RadioButton2)
        Me.RadioButtonGroup1.Location = New System.Drawing.Point(101, 61)
        Me.RadioButtonGroup1.Name = "RadioButtonGroup1"
        Me.RadioButtonGroup1.Size = New System.Drawing.Size(200, 100)
        Me.RadioButtonGroup1.TabIndex = 0
        Me.RadioButtonGroup1.Value = 0
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton1.MyValue = 1
        Me.RadioButton1.MyValueInitialized = True
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.ParentContainer = Me
        Me.RadioButton1.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "One"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(0, 24)
        Me.RadioButton2.MyValue = 2
        Me.RadioButton2.MyValueInitialized = True
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.ParentContainer = Me
        Me.RadioButton2.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Two"
        '
        'MyExitButton1
        '
        Me.MyExitButton1.Location = New System.Drawing.Point(380, 406)
        Me.MyExitButton1.Name = "MyExitButton1"
        Me.MyExitButton1.ParentContainer = Me
        Me.MyExitButton1.Size = New System.Drawing.Size(75, 23)
        Me.MyExitButton1.TabIndex = 1
        Me.MyExitButton1.Text = "MyExitButton1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 493)
        Me.Controls.Add(Me.MyExitButton1)
        Me.Controls.Add(Me.RadioButtonGroup1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.RadioButtonGroup1.ResumeLayout(False)
        Me.RadioButtonGroup1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadioButtonGroup1 As MicroFour.StrataFrame.UI.Windows.Forms.RadioButtonGroup
    Friend WithEvents RadioButton1 As MicroFour.StrataFrame.UI.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As MicroFour.StrataFrame.UI.Windows.Forms.RadioButton
    Friend WithEvents MyExitButton1 As RadioButtonTest.myExitButton
End Class
End Namespace
