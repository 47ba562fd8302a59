Partial Public Class _Deleted
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.Container
    Friend WithEvents picImage As System.Windows.Forms.Label
    Friend WithEvents lblPrompt As System.Windows.Forms.Label

#Region " Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picImage = New System.Windows.Forms.Label
        Me.lblPrompt = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.picImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImage.Location = New System.Drawing.Point(16, 48)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(264, 208)
        Me.picImage.TabIndex = 1
        Me.lblPrompt.Location = New System.Drawing.Point(16, 16)
        Me.lblPrompt.Name = "lblPrompt"
        Me.lblPrompt.Size = New System.Drawing.Size(264, 23)
        Me.lblPrompt.TabIndex = 0
        Me.lblPrompt.Text = "Click On PictureBox to View Images"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.picImage, Me.lblPrompt})
        Me.Name = "FrmPictureBox"
        Me.Text = "PictureBoxTest"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
