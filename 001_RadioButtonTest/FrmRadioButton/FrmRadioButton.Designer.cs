using System;
using System.Windows.Forms;
using System.Drawing;
using System.ComponentModel;
using System.Runtime.CompilerServices;

namespace RadioButtonTest
{
	public class FrmRadioButton : Form
	{
		
		public FrmRadioButton()
		{
			
			InitializeComponent();
		}
		
		//Form overrides dispose to clean up the component list.
		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}
		
		public static void Main()
		{
			Application.Run(new FrmRadioButton());
		}
		private IContainer components;
		private MessageBoxButtons buttonType;
		private MessageBoxIcon iconType;
		private RadioButton _radAbortRetryIgnore;

		internal virtual RadioButton radAbortRetryIgnore
		{
			get
			{
				return _radAbortRetryIgnore;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radAbortRetryIgnore != null)
				{
					_radAbortRetryIgnore.CheckedChanged -= radAbortRetryIgnore_CheckedChanged;
				}
				_radAbortRetryIgnore = value;
				if (_radAbortRetryIgnore != null)
				{
					_radAbortRetryIgnore.CheckedChanged += radAbortRetryIgnore_CheckedChanged;
				}
			}
		}
		private RadioButton _radStop;

		internal virtual RadioButton radStop
		{
			get
			{
				return _radStop;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radStop != null)
				{
					_radStop.CheckedChanged -= radStop_CheckedChanged;
				}
				_radStop = value;
				if (_radStop != null)
				{
					_radStop.CheckedChanged += radStop_CheckedChanged;
				}
			}
		}
		private RadioButton _radYesNo;

		internal virtual RadioButton radYesNo
		{
			get
			{
				return _radYesNo;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radYesNo != null)
				{
					_radYesNo.CheckedChanged -= radYesNo_CheckedChanged;
				}
				_radYesNo = value;
				if (_radYesNo != null)
				{
					_radYesNo.CheckedChanged += radYesNo_CheckedChanged;
				}
			}
		}
		private GroupBox _iconGroupBox;

		internal virtual GroupBox iconGroupBox
		{
			get
			{
				return _iconGroupBox;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_iconGroupBox = value;
			}
		}
		private RadioButton _radQuestion;

		internal virtual RadioButton radQuestion
		{
			get
			{
				return _radQuestion;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radQuestion != null)
				{
					_radQuestion.CheckedChanged -= radQuestion_CheckedChanged;
				}
				_radQuestion = value;
				if (_radQuestion != null)
				{
					_radQuestion.CheckedChanged += radQuestion_CheckedChanged;
				}
			}
		}
		private RadioButton _radAsterisk;

		internal virtual RadioButton radAsterisk
		{
			get
			{
				return _radAsterisk;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radAsterisk != null)
				{
					_radAsterisk.CheckedChanged -= radAsterisk_CheckedChanged;
				}
				_radAsterisk = value;
				if (_radAsterisk != null)
				{
					_radAsterisk.CheckedChanged += radAsterisk_CheckedChanged;
				}
			}
		}
		private GroupBox _buttonTypeGroupBox;

		internal virtual GroupBox buttonTypeGroupBox
		{
			get
			{
				return _buttonTypeGroupBox;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_buttonTypeGroupBox = value;
			}
		}
		private RadioButton _radRetryCancel;

		internal virtual RadioButton radRetryCancel
		{
			get
			{
				return _radRetryCancel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radRetryCancel != null)
				{
					_radRetryCancel.CheckedChanged -= radRetryCancel_CheckedChanged;
				}
				_radRetryCancel = value;
				if (_radRetryCancel != null)
				{
					_radRetryCancel.CheckedChanged += radRetryCancel_CheckedChanged;
				}
			}
		}
		private RadioButton _radYesNoCancel;

		internal virtual RadioButton radYesNoCancel
		{
			get
			{
				return _radYesNoCancel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radYesNoCancel != null)
				{
					_radYesNoCancel.CheckedChanged -= radYesNoCancel_CheckedChanged;
				}
				_radYesNoCancel = value;
				if (_radYesNoCancel != null)
				{
					_radYesNoCancel.CheckedChanged += radYesNoCancel_CheckedChanged;
				}
			}
		}
		private RadioButton _radError;
		
		internal virtual RadioButton radError
		{
			get
			{
				return _radError;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radError != null)
				{
					_radError.CheckedChanged -= radError_CheckedChanged;
				}
				_radError = value;
				if (_radError != null)
				{
					_radError.CheckedChanged += radError_CheckedChanged;
				}
			}
		}
		private RadioButton _radOk;
		
		internal virtual RadioButton radOk
		{
			get
			{
				return _radOk;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radOk != null)
				{
					_radOk.CheckedChanged -= radOk_CheckedChanged;
				}
				_radOk = value;
				if (_radOk != null)
				{
					_radOk.CheckedChanged += radOk_CheckedChanged;
				}
			}
		}
		private RadioButton _radWarning;
		
		internal virtual RadioButton radWarning
		{
			get
			{
				return _radWarning;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radWarning != null)
				{
					_radWarning.CheckedChanged -= radWarning_CheckedChanged;
				}
				_radWarning = value;
				if (_radWarning != null)
				{
					_radWarning.CheckedChanged += radWarning_CheckedChanged;
				}
			}
		}
		private RadioButton _radExclamation;
		
		internal virtual RadioButton radExclamation
		{
			get
			{
				return _radExclamation;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radExclamation != null)
				{
					_radExclamation.CheckedChanged -= radExclamation_CheckedChanged;
				}
				_radExclamation = value;
				if (_radExclamation != null)
				{
					_radExclamation.CheckedChanged += radExclamation_CheckedChanged;
				}
			}
		}
		private RadioButton _radInformation;
		
		internal virtual RadioButton radInformation
		{
			get
			{
				return _radInformation;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radInformation != null)
				{
					_radInformation.CheckedChanged -= radInformation_CheckedChanged;
				}
				_radInformation = value;
				if (_radInformation != null)
				{
					_radInformation.CheckedChanged += radInformation_CheckedChanged;
				}
			}
		}
		private RadioButton _radHand;
		
		internal virtual RadioButton radHand
		{
			get
			{
				return _radHand;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radHand != null)
				{
					_radHand.CheckedChanged -= radHand_CheckedChanged;
				}
				_radHand = value;
				if (_radHand != null)
				{
					_radHand.CheckedChanged += radHand_CheckedChanged;
				}
			}
		}
		private RadioButton _radOkCancel;
		
		internal virtual RadioButton radOkCancel
		{
			get
			{
				return _radOkCancel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_radOkCancel != null)
				{
					_radOkCancel.CheckedChanged -= radOkCancel_CheckedChanged;
				}
				_radOkCancel = value;
				if (_radOkCancel != null)
				{
					_radOkCancel.CheckedChanged += radOkCancel_CheckedChanged;
				}
			}
		}
		private Button _cmdDisplay;

		internal virtual Button cmdDisplay
		{
			get
			{
				return _cmdDisplay;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_cmdDisplay != null)
				{
					_cmdDisplay.Click -= cmdDisplay_Click;
				}
				_cmdDisplay = value;
				if (_cmdDisplay != null)
				{
					_cmdDisplay.Click += cmdDisplay_Click;
				}
			}
		}
		private Label _lblDisplay;

		internal virtual Label lblDisplay
		{
			get
			{
				return _lblDisplay;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_lblDisplay = value;
			}
		}
		// NOTE: The following procedure is required by the Windows Form Designer
		// It can be modified using the Windows Form Designer.  
		// Do not modify it using the code editor.
		private void InitializeComponent()
		{
			radAbortRetryIgnore = new RadioButton();
			radStop = new RadioButton();
			radYesNo = new RadioButton();
			iconGroupBox = new GroupBox();
			radWarning = new RadioButton();
			radQuestion = new RadioButton();
			radInformation = new RadioButton();
			radHand = new RadioButton();
			radExclamation = new RadioButton();
			radError = new RadioButton();
			radAsterisk = new RadioButton();
			radYesNoCancel = new RadioButton();
			radOk = new RadioButton();
			cmdDisplay = new Button();
			lblDisplay = new Label();
			buttonTypeGroupBox = new GroupBox();
			radRetryCancel = new RadioButton();
			radOkCancel = new RadioButton();
			iconGroupBox.SuspendLayout();
			buttonTypeGroupBox.SuspendLayout();
			SuspendLayout();
			//
			//radAbortRetryIgnore
			//
			radAbortRetryIgnore.Location = new Point(16, 88);
			radAbortRetryIgnore.Name = "radAbortRetryIgnore";
			radAbortRetryIgnore.Size = new Size(120, 24);
			radAbortRetryIgnore.TabIndex = 2;
			radAbortRetryIgnore.Text = "AbortRetryIgnore";
			//
			//radStop
			//
			radStop.Location = new Point(16, 240);
			radStop.Name = "radStop";
			radStop.Size = new Size(128, 24);
			radStop.TabIndex = 6;
			radStop.Text = "Stop";
			//
			//radYesNo
			//
			radYesNo.Location = new Point(16, 160);
			radYesNo.Name = "radYesNo";
			radYesNo.Size = new Size(120, 16);
			radYesNo.TabIndex = 4;
			radYesNo.Text = "YesNo";
			//
			//iconGroupBox
			//
			iconGroupBox.Controls.AddRange(new Control[] {radWarning, radStop, radQuestion, radInformation, radHand, radExclamation, radError, radAsterisk});
			iconGroupBox.Location = new Point(200, 16);
			iconGroupBox.Name = "iconGroupBox";
			iconGroupBox.Size = new Size(160, 304);
			iconGroupBox.TabIndex = 3;
			iconGroupBox.TabStop = false;
			iconGroupBox.Text = "Icon";
			//
			//radWarning
			//
			radWarning.Location = new Point(16, 272);
			radWarning.Name = "radWarning";
			radWarning.Size = new Size(128, 24);
			radWarning.TabIndex = 7;
			radWarning.Text = "Warning";
			//
			//radQuestion
			//
			radQuestion.Location = new Point(16, 208);
			radQuestion.Name = "radQuestion";
			radQuestion.Size = new Size(128, 24);
			radQuestion.TabIndex = 5;
			radQuestion.Text = "Question";
			//
			//radInformation
			//
			radInformation.Location = new Point(16, 168);
			radInformation.Name = "radInformation";
			radInformation.Size = new Size(128, 24);
			radInformation.TabIndex = 4;
			radInformation.Text = "Information";
			//
			//radHand
			//
			radHand.Location = new Point(16, 128);
			radHand.Name = "radHand";
			radHand.Size = new Size(128, 24);
			radHand.TabIndex = 3;
			radHand.Text = "Hand";
			//
			//radExclamation
			//
			radExclamation.Location = new Point(16, 88);
			radExclamation.Name = "radExclamation";
			radExclamation.Size = new Size(136, 24);
			radExclamation.TabIndex = 2;
			radExclamation.Text = "Exclamation";
			//
			//radError
			//
			radError.Location = new Point(16, 48);
			radError.Name = "radError";
			radError.Size = new Size(136, 24);
			radError.TabIndex = 1;
			radError.Text = "Error";
			//
			//radAsterisk
			//
			radAsterisk.Location = new Point(16, 16);
			radAsterisk.Name = "radAsterisk";
			radAsterisk.Size = new Size(136, 24);
			radAsterisk.TabIndex = 0;
			radAsterisk.Text = "Asterisk";
			//
			//radYesNoCancel
			//
			radYesNoCancel.Location = new Point(16, 120);
			radYesNoCancel.Name = "radYesNoCancel";
			radYesNoCancel.Size = new Size(120, 24);
			radYesNoCancel.TabIndex = 3;
			radYesNoCancel.Text = "YesNoCancel";
			//
			//radOk
			//
			radOk.Location = new Point(16, 24);
			radOk.Name = "radOk";
			radOk.Size = new Size(112, 16);
			radOk.TabIndex = 0;
			radOk.Text = "OK";
			//
			//cmdDisplay
			//
			cmdDisplay.Location = new Point(32, 240);
			cmdDisplay.Name = "cmdDisplay";
			cmdDisplay.Size = new Size(112, 40);
			cmdDisplay.TabIndex = 1;
			cmdDisplay.Text = "Display";
			//
			//lblDisplay
			//
			lblDisplay.Location = new Point(24, 296);
			lblDisplay.Name = "lblDisplay";
			lblDisplay.Size = new Size(144, 24);
			lblDisplay.TabIndex = 5;
			//
			//buttonTypeGroupBox
			//
			buttonTypeGroupBox.Controls.AddRange(new Control[] {radRetryCancel, radYesNo, radYesNoCancel, radAbortRetryIgnore, radOkCancel, radOk});
			buttonTypeGroupBox.Location = new Point(16, 16);
			buttonTypeGroupBox.Name = "buttonTypeGroupBox";
			buttonTypeGroupBox.Size = new Size(144, 216);
			buttonTypeGroupBox.TabIndex = 2;
			buttonTypeGroupBox.TabStop = false;
			buttonTypeGroupBox.Text = "Button Type";
			//
			//radRetryCancel
			//
			radRetryCancel.Location = new Point(16, 192);
			radRetryCancel.Name = "radRetryCancel";
			radRetryCancel.Size = new Size(104, 16);
			radRetryCancel.TabIndex = 5;
			radRetryCancel.Text = "RetryCancel";
			//
			//radOkCancel
			//
			radOkCancel.Location = new Point(16, 56);
			radOkCancel.Name = "radOkCancel";
			radOkCancel.Size = new Size(120, 24);
			radOkCancel.TabIndex = 1;
			radOkCancel.Text = "OKCancel";
			//
			//FrmRadioButton
			//
			AutoScaleBaseSize = new Size(5, 13);
			ClientSize = new Size(384, 333);
			Controls.AddRange(new Control[] {lblDisplay, iconGroupBox, buttonTypeGroupBox, cmdDisplay});
			Name = "FrmRadioButton";
			Text = "RadioButtonTest";
			iconGroupBox.ResumeLayout(false);
			buttonTypeGroupBox.ResumeLayout(false);
			ResumeLayout(false);
		}
		
		private void cmdDisplay_Click(object sender, EventArgs e)
		{
			switch (MessageBox.Show("This is Your Custom MessageBox", "Custom MessageBox", this.buttonType, this.iconType))
			{
				case DialogResult.OK:
					lblDisplay.Text = "OK was pressed";
					break;
				case DialogResult.Cancel:
					lblDisplay.Text = "Cancel was pressed";
					break;
				case DialogResult.Abort:
					lblDisplay.Text = "Abort was pressed";
					break;
				case DialogResult.Retry:
					lblDisplay.Text = "Retry was pressed";
					break;
				case DialogResult.Ignore:
					lblDisplay.Text = "Ignore was pressed";
					break;
				case DialogResult.Yes:
					lblDisplay.Text = "Yes was pressed";
					break;
				case DialogResult.No:
					lblDisplay.Text = "No was pressed";
					break;
			}
		}
		
		#region		Event Handling Methods
		
		private void radOk_CheckedChanged(object sender, EventArgs e)
		{
			buttonType = MessageBoxButtons.OK;
		}
		
		private void radOkCancel_CheckedChanged(object sender, EventArgs e)
		{
			buttonType = MessageBoxButtons.OKCancel;
		}
		
		private void radAbortRetryIgnore_CheckedChanged(object sender, EventArgs e)
		{
			buttonType = MessageBoxButtons.AbortRetryIgnore;
		}
		
		private void radYesNoCancel_CheckedChanged(object sender, EventArgs e)
		{
			buttonType = MessageBoxButtons.YesNoCancel;
		}
		
		private void radYesNo_CheckedChanged(object sender, EventArgs e)
		{
			buttonType = MessageBoxButtons.YesNo;
		}
		
		private void radRetryCancel_CheckedChanged(object sender, EventArgs e)
		{
			buttonType = MessageBoxButtons.RetryCancel;
		}
		
		
		private void radAsterisk_CheckedChanged(object sender, EventArgs e)
		{
			iconType = MessageBoxIcon.Asterisk;
		}
		
		private void radError_CheckedChanged(object sender, EventArgs e)
		{
			iconType = MessageBoxIcon.Error;
		}
		
		private void radExclamation_CheckedChanged(object sender, EventArgs e)
		{
			iconType = MessageBoxIcon.Exclamation;
		}
		
		private void radHand_CheckedChanged(object sender, EventArgs e)
		{
			iconType = MessageBoxIcon.Hand;
		}
		
		private void radInformation_CheckedChanged(object sender, EventArgs e)
		{
			iconType = MessageBoxIcon.Information;
		}
		
		private void radQuestion_CheckedChanged(object sender, EventArgs e)
		{
			iconType = MessageBoxIcon.Question;
		}
		
		private void radStop_CheckedChanged(object sender, EventArgs e)
		{
			iconType = MessageBoxIcon.Stop;
		}
		
		private void radWarning_CheckedChanged(object sender, EventArgs e)
		{
			iconType = MessageBoxIcon.Warning;
		}
		#endregion
	}
	
}
