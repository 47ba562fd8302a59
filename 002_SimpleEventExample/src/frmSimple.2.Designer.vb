Partial Public Class FrmSimple
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer 

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.lblOutput = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblOutput
        '
        Me.lblOutput.Location = New System.Drawing.Point(32, 48)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(168, 40)
        Me.lblOutput.TabIndex = 0
        Me.lblOutput.Text = "Click Me!"
        '
        'FrmSimple
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(272, 237)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblOutput})
        Me.Name = "FrmSimple"
        Me.Text = "SimpleEventExample"
        Me.ResumeLayout(False)

    End Sub

End Class
