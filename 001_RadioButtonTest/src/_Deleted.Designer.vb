Option Strict On

Namespace RadioButtonTest
Partial Public Class _Deleted
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ' Do not modify the contents of this method with the code editor.
    Private Sub InitializeComponent()
		With CType(CObj(Me), FrmRadioButton)
		.radAbortRetryIgnore = New System.Windows.Forms.RadioButton()
		.radStop = New System.Windows.Forms.RadioButton()
		.radYesNo = New System.Windows.Forms.RadioButton()
		.iconGroupBox = New System.Windows.Forms.GroupBox()
		.radWarning = New System.Windows.Forms.RadioButton()
		.radQuestion = New System.Windows.Forms.RadioButton()
		.radInformation = New System.Windows.Forms.RadioButton()
		.radHand = New System.Windows.Forms.RadioButton()
		.radExclamation = New System.Windows.Forms.RadioButton()
		.radError = New System.Windows.Forms.RadioButton()
		.radAsterisk = New System.Windows.Forms.RadioButton()
		.radYesNoCancel = New System.Windows.Forms.RadioButton()
		.radOk = New System.Windows.Forms.RadioButton()
		.cmdDisplay = New System.Windows.Forms.Button()
		.lblDisplay = New System.Windows.Forms.Label()
		.buttonTypeGroupBox = New System.Windows.Forms.GroupBox()
		.radRetryCancel = New System.Windows.Forms.RadioButton()
		.radOkCancel = New System.Windows.Forms.RadioButton()
		.iconGroupBox.SuspendLayout()
		.buttonTypeGroupBox.SuspendLayout()
		Me.SuspendLayout()
		' 
		' radAbortRetryIgnore
		' 
		.radAbortRetryIgnore.Location = New System.Drawing.Point(16, 88)
		.radAbortRetryIgnore.Name = "radAbortRetryIgnore"
		.radAbortRetryIgnore.Size = New System.Drawing.Size(120, 24)
		.radAbortRetryIgnore.TabIndex = 2
		.radAbortRetryIgnore.Text = "AbortRetryIgnore"
		' 
		' radStop
		' 
		.radStop.Location = New System.Drawing.Point(16, 240)
		.radStop.Name = "radStop"
		.radStop.Size = New System.Drawing.Size(128, 24)
		.radStop.TabIndex = 6
		.radStop.Text = "Stop"
		' 
		' radYesNo
		' 
		.radYesNo.Location = New System.Drawing.Point(16, 160)
		.radYesNo.Name = "radYesNo"
		.radYesNo.Size = New System.Drawing.Size(120, 16)
		.radYesNo.TabIndex = 4
		.radYesNo.Text = "YesNo"
		' 
		' iconGroupBox
		' 
		.iconGroupBox.Controls.AddRange((New System.Windows.Forms.Control() { .radWarning, .radStop, .radQuestion, .radInformation, .radHand, .radExclamation, .radError, .radAsterisk}))
		.iconGroupBox.Location = New System.Drawing.Point(200, 16)
		.iconGroupBox.Name = "iconGroupBox"
		.iconGroupBox.Size = New System.Drawing.Size(160, 304)
		.iconGroupBox.TabIndex = 3
		.iconGroupBox.TabStop = False
		.iconGroupBox.Text = "Icon"
		' 
		' radWarning
		' 
		.radWarning.Location = New System.Drawing.Point(16, 272)
		.radWarning.Name = "radWarning"
		.radWarning.Size = New System.Drawing.Size(128, 24)
		.radWarning.TabIndex = 7
		.radWarning.Text = "Warning"
		' 
		' radQuestion
		' 
		.radQuestion.Location = New System.Drawing.Point(16, 208)
		.radQuestion.Name = "radQuestion"
		.radQuestion.Size = New System.Drawing.Size(128, 24)
		.radQuestion.TabIndex = 5
		.radQuestion.Text = "Question"
		' 
		' radInformation
		' 
		.radInformation.Location = New System.Drawing.Point(16, 168)
		.radInformation.Name = "radInformation"
		.radInformation.Size = New System.Drawing.Size(128, 24)
		.radInformation.TabIndex = 4
		.radInformation.Text = "Information"
		' 
		' radHand
		' 
		.radHand.Location = New System.Drawing.Point(16, 128)
		.radHand.Name = "radHand"
		.radHand.Size = New System.Drawing.Size(128, 24)
		.radHand.TabIndex = 3
		.radHand.Text = "Hand"
		' 
		' radExclamation
		' 
		.radExclamation.Location = New System.Drawing.Point(16, 88)
		.radExclamation.Name = "radExclamation"
		.radExclamation.Size = New System.Drawing.Size(136, 24)
		.radExclamation.TabIndex = 2
		.radExclamation.Text = "Exclamation"
		' 
		' radError
		' 
		.radError.Location = New System.Drawing.Point(16, 48)
		.radError.Name = "radError"
		.radError.Size = New System.Drawing.Size(136, 24)
		.radError.TabIndex = 1
		.radError.Text = "Error"
		' 
		' radAsterisk
		' 
		.radAsterisk.Location = New System.Drawing.Point(16, 16)
		.radAsterisk.Name = "radAsterisk"
		.radAsterisk.Size = New System.Drawing.Size(136, 24)
		.radAsterisk.TabIndex = 0
		.radAsterisk.Text = "Asterisk"
		' 
		' radYesNoCancel
		' 
		.radYesNoCancel.Location = New System.Drawing.Point(16, 120)
		.radYesNoCancel.Name = "radYesNoCancel"
		.radYesNoCancel.Size = New System.Drawing.Size(120, 24)
		.radYesNoCancel.TabIndex = 3
		.radYesNoCancel.Text = "YesNoCancel"
		' 
		' radOk
		' 
		.radOk.Location = New System.Drawing.Point(16, 24)
		.radOk.Name = "radOk"
		.radOk.Size = New System.Drawing.Size(112, 16)
		.radOk.TabIndex = 0
		.radOk.Text = "OK"
		' 
		' cmdDisplay
		' 
		.cmdDisplay.Location = New System.Drawing.Point(32, 240)
		.cmdDisplay.Name = "cmdDisplay"
		.cmdDisplay.Size = New System.Drawing.Size(112, 40)
		.cmdDisplay.TabIndex = 1
		.cmdDisplay.Text = "Display"
		' 
		' lblDisplay
		' 
		.lblDisplay.Location = New System.Drawing.Point(24, 296)
		.lblDisplay.Name = "lblDisplay"
		.lblDisplay.Size = New System.Drawing.Size(144, 24)
		.lblDisplay.TabIndex = 5
		' 
		' buttonTypeGroupBox
		' 
		.buttonTypeGroupBox.Controls.AddRange((New System.Windows.Forms.Control() { .radRetryCancel, .radYesNo, .radYesNoCancel, .radAbortRetryIgnore, .radOkCancel, .radOk}))
		.buttonTypeGroupBox.Location = New System.Drawing.Point(16, 16)
		.buttonTypeGroupBox.Name = "buttonTypeGroupBox"
		.buttonTypeGroupBox.Size = New System.Drawing.Size(144, 216)
		.buttonTypeGroupBox.TabIndex = 2
		.buttonTypeGroupBox.TabStop = False
		.buttonTypeGroupBox.Text = "Button Type"
		' 
		' radRetryCancel
		' 
		.radRetryCancel.Location = New System.Drawing.Point(16, 192)
		.radRetryCancel.Name = "radRetryCancel"
		.radRetryCancel.Size = New System.Drawing.Size(104, 16)
		.radRetryCancel.TabIndex = 5
		.radRetryCancel.Text = "RetryCancel"
		' 
		' radOkCancel
		' 
		.radOkCancel.Location = New System.Drawing.Point(16, 56)
		.radOkCancel.Name = "radOkCancel"
		.radOkCancel.Size = New System.Drawing.Size(120, 24)
		.radOkCancel.TabIndex = 1
		.radOkCancel.Text = "OKCancel"
		' 
		' FrmRadioButton
		' 
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(384, 333)
		Me.Controls.AddRange((New System.Windows.Forms.Control() { .lblDisplay, .iconGroupBox, .buttonTypeGroupBox, .cmdDisplay}))
		Me.Name = "FrmRadioButton"
		Me.Text = "RadioButtonTest"
		.iconGroupBox.ResumeLayout(False)
		.buttonTypeGroupBox.ResumeLayout(False)
		Me.ResumeLayout(False)
		End With
	End Sub
#End Region

End Class
End Namespace
