Option Explicit On
Option Strict On

Partial Class FrmPictureBox
    Inherits System.Windows.Forms.Form

    ' Display the title
    Friend WithEvents lblPrompt As System.Windows.Forms.Label

    ' Draw the current image
    Friend WithEvents picImage As System.Windows.Forms.Label

    Private components As System.ComponentModel.Container

    ' Clean up any resources being used.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Required method for Designer support - do not modify
    ' the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picImage = New System.Windows.Forms.Label
        Me.lblPrompt = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'picImage
        '
        Me.picImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImage.Location = New System.Drawing.Point(16, 48)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(264, 208)
        Me.picImage.TabIndex = 1
        '
        'lblPrompt
        '
        Me.lblPrompt.Location = New System.Drawing.Point(16, 16)
        Me.lblPrompt.Name = "lblPrompt"
        Me.lblPrompt.Size = New System.Drawing.Size(264, 23)
        Me.lblPrompt.TabIndex = 0
        Me.lblPrompt.Text = "Click On PictureBox to View Images"
        '
        'FrmPictureBox
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.picImage, Me.lblPrompt})
        Me.Name = "FrmPictureBox"
        Me.Text = "PictureBoxTest"
        Me.ResumeLayout(False)

    End Sub

End Class
