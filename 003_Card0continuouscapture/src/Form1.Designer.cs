namespace Card_0_continuous_capture {
	public partial class Form1 : System.Windows.Forms.Form
	{

		#region Windows Form Designer generated code 
		private System.ComponentModel.IContainer components;

		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		// NOTE: The following procedure is required by the Windows Form Designer
		// It can be modified using the Windows Form Designer.  
		// Do not modify it using the code editor.
        private void InitializeComponent()
        {
            this.btnExit = new System.Windows.Forms.Button();
            this.btnActive = new System.Windows.Forms.Button();
            this.lblTotalBoard = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.GroupBox0 = new System.Windows.Forms.GroupBox();
            this.txbConnectInfo = new System.Windows.Forms.TextBox();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label4 = new System.Windows.Forms.Label();
            this.nudSamplingRate = new System.Windows.Forms.NumericUpDown();
            this.Label14 = new System.Windows.Forms.Label();
            this.cbxJP1Setting = new System.Windows.Forms.ComboBox();
            this.Label15 = new System.Windows.Forms.Label();
            this.Label17 = new System.Windows.Forms.Label();
            this.Label19 = new System.Windows.Forms.Label();
            this.cbxGreenLine = new System.Windows.Forms.ComboBox();
            this.cbxBlueLine = new System.Windows.Forms.ComboBox();
            this.cbxRedLine = new System.Windows.Forms.ComboBox();
            this.nudSamplingAmount = new System.Windows.Forms.NumericUpDown();
            this.Label12 = new System.Windows.Forms.Label();
            this.lblVcenter = new System.Windows.Forms.Label();
            this.lblBoardVDown = new System.Windows.Forms.Label();
            this.lblBoardVUp = new System.Windows.Forms.Label();
            this.pbxShow = new System.Windows.Forms.PictureBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.nudActiveBoard = new System.Windows.Forms.NumericUpDown();
            this.cbxInputRange = new System.Windows.Forms.ComboBox();
            this.label2 = new System.Windows.Forms.Label();
            this.cbxCardType = new System.Windows.Forms.ComboBox();
            this.GroupBox0.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard)).BeginInit();
            this.SuspendLayout();
            // 
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(545, 5);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(75, 23);
            this.btnExit.TabIndex = 59;
            this.btnExit.Text = "Exit";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnActive
            // 
            this.btnActive.Location = new System.Drawing.Point(464, 5);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(75, 23);
            this.btnActive.TabIndex = 58;
            this.btnActive.Text = "Active";
            this.btnActive.UseVisualStyleBackColor = true;
            this.btnActive.Click += new System.EventHandler(this.btnActive_Click);
            // 
            // lblTotalBoard
            // 
            this.lblTotalBoard.AutoSize = true;
            this.lblTotalBoard.Location = new System.Drawing.Point(82, 9);
            this.lblTotalBoard.Name = "lblTotalBoard";
            this.lblTotalBoard.Size = new System.Drawing.Size(43, 12);
            this.lblTotalBoard.TabIndex = 56;
            this.lblTotalBoard.Text = "EMPTY";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(12, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(64, 12);
            this.Label1.TabIndex = 55;
            this.Label1.Text = "TotalBoard :";
            // 
            // GroupBox0
            // 
            this.GroupBox0.Controls.Add(this.txbConnectInfo);
            this.GroupBox0.Controls.Add(this.Label5);
            this.GroupBox0.Controls.Add(this.Label4);
            this.GroupBox0.Controls.Add(this.nudSamplingRate);
            this.GroupBox0.Controls.Add(this.Label14);
            this.GroupBox0.Controls.Add(this.cbxJP1Setting);
            this.GroupBox0.Controls.Add(this.Label15);
            this.GroupBox0.Controls.Add(this.Label17);
            this.GroupBox0.Controls.Add(this.Label19);
            this.GroupBox0.Controls.Add(this.cbxGreenLine);
            this.GroupBox0.Controls.Add(this.cbxBlueLine);
            this.GroupBox0.Controls.Add(this.cbxRedLine);
            this.GroupBox0.Controls.Add(this.nudSamplingAmount);
            this.GroupBox0.Controls.Add(this.Label12);
            this.GroupBox0.Controls.Add(this.lblVcenter);
            this.GroupBox0.Controls.Add(this.lblBoardVDown);
            this.GroupBox0.Controls.Add(this.lblBoardVUp);
            this.GroupBox0.Controls.Add(this.pbxShow);
            this.GroupBox0.Controls.Add(this.Label3);
            this.GroupBox0.Controls.Add(this.nudActiveBoard);
            this.GroupBox0.Controls.Add(this.cbxInputRange);
            this.GroupBox0.Controls.Add(this.label2);
            this.GroupBox0.Controls.Add(this.cbxCardType);
            this.GroupBox0.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.GroupBox0.ForeColor = System.Drawing.Color.Indigo;
            this.GroupBox0.Location = new System.Drawing.Point(12, 34);
            this.GroupBox0.Name = "GroupBox0";
            this.GroupBox0.Size = new System.Drawing.Size(624, 295);
            this.GroupBox0.TabIndex = 57;
            this.GroupBox0.TabStop = false;
            // 
            // txbConnectInfo
            // 
            this.txbConnectInfo.Location = new System.Drawing.Point(72, 80);
            this.txbConnectInfo.Multiline = true;
            this.txbConnectInfo.Name = "txbConnectInfo";
            this.txbConnectInfo.Size = new System.Drawing.Size(540, 208);
            this.txbConnectInfo.TabIndex = 68;
            this.txbConnectInfo.Text = "Signal Ended\r\n\r\n1.Please connect  \r\n   Analog input 0-31 of con3 with external" +
    " signal\r\n   Analog ground of con3 with analog ground\r\n\r\n2.Select channel for blue" +
    " line & red line\r\n\r\n3.Click Active \r\n\r\n";
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.Location = new System.Drawing.Point(447, 28);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(109, 12);
            this.Label5.TabIndex = 43;
            this.Label5.Text = "SamplingAmount :";
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Location = new System.Drawing.Point(269, 28);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(124, 12);
            this.Label4.TabIndex = 42;
            this.Label4.Text = "SamplingRate(KHz) :";
            // 
            // nudSamplingRate
            // 
            this.nudSamplingRate.Location = new System.Drawing.Point(399, 26);
            this.nudSamplingRate.Maximum = new decimal(new int[] {
            40,
            0,
            0,
            0});
            this.nudSamplingRate.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingRate.Name = "nudSamplingRate";
            this.nudSamplingRate.Size = new System.Drawing.Size(42, 22);
            this.nudSamplingRate.TabIndex = 40;
            this.nudSamplingRate.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            // 
            // Label14
            // 
            this.Label14.AutoSize = true;
            this.Label14.Location = new System.Drawing.Point(7, 57);
            this.Label14.Name = "Label14";
            this.Label14.Size = new System.Drawing.Size(75, 12);
            this.Label14.TabIndex = 32;
            this.Label14.Text = "JP1 Setting :";
            // 
            // cbxJP1Setting
            // 
            this.cbxJP1Setting.FormattingEnabled = true;
            this.cbxJP1Setting.Items.AddRange(new object[] {
            "Single-End",
            "Differential"});
            this.cbxJP1Setting.Location = new System.Drawing.Point(88, 54);
            this.cbxJP1Setting.Name = "cbxJP1Setting";
            this.cbxJP1Setting.Size = new System.Drawing.Size(89, 20);
            this.cbxJP1Setting.TabIndex = 33;
            this.cbxJP1Setting.SelectedIndexChanged += new System.EventHandler(this.cbxJP1Setting_SelectedIndexChanged);
            // 
            // Label15
            // 
            this.Label15.AutoSize = true;
            this.Label15.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label15.ForeColor = System.Drawing.Color.DarkGreen;
            this.Label15.Location = new System.Drawing.Point(473, 57);
            this.Label15.Name = "Label15";
            this.Label15.Size = new System.Drawing.Size(44, 12);
            this.Label15.TabIndex = 39;
            this.Label15.Text = "───";
            // 
            // Label17
            // 
            this.Label17.AutoSize = true;
            this.Label17.ForeColor = System.Drawing.Color.Blue;
            this.Label17.Location = new System.Drawing.Point(328, 57);
            this.Label17.Name = "Label17";
            this.Label17.Size = new System.Drawing.Size(44, 12);
            this.Label17.TabIndex = 38;
            this.Label17.Text = "───";
            // 
            // Label19
            // 
            this.Label19.AutoSize = true;
            this.Label19.ForeColor = System.Drawing.Color.Red;
            this.Label19.Location = new System.Drawing.Point(183, 57);
            this.Label19.Name = "Label19";
            this.Label19.Size = new System.Drawing.Size(44, 12);
            this.Label19.TabIndex = 37;
            this.Label19.Text = "───";
            // 
            // cbxGreenLine
            // 
            this.cbxGreenLine.FormattingEnabled = true;
            this.cbxGreenLine.Location = new System.Drawing.Point(523, 54);
            this.cbxGreenLine.Name = "cbxGreenLine";
            this.cbxGreenLine.Size = new System.Drawing.Size(89, 20);
            this.cbxGreenLine.TabIndex = 36;
            // 
            // cbxBlueLine
            // 
            this.cbxBlueLine.FormattingEnabled = true;
            this.cbxBlueLine.Location = new System.Drawing.Point(378, 54);
            this.cbxBlueLine.Name = "cbxBlueLine";
            this.cbxBlueLine.Size = new System.Drawing.Size(89, 20);
            this.cbxBlueLine.TabIndex = 35;
            // 
            // cbxRedLine
            // 
            this.cbxRedLine.FormattingEnabled = true;
            this.cbxRedLine.Location = new System.Drawing.Point(233, 54);
            this.cbxRedLine.Name = "cbxRedLine";
            this.cbxRedLine.Size = new System.Drawing.Size(89, 20);
            this.cbxRedLine.TabIndex = 34;
            // 
            // nudSamplingAmount
            // 
            this.nudSamplingAmount.Location = new System.Drawing.Point(562, 26);
            this.nudSamplingAmount.Maximum = new decimal(new int[] {
            10000,
            0,
            0,
            0});
            this.nudSamplingAmount.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingAmount.Name = "nudSamplingAmount";
            this.nudSamplingAmount.Size = new System.Drawing.Size(50, 22);
            this.nudSamplingAmount.TabIndex = 17;
            this.nudSamplingAmount.Value = new decimal(new int[] {
            200,
            0,
            0,
            0});
            // 
            // Label12
            // 
            this.Label12.AutoSize = true;
            this.Label12.Location = new System.Drawing.Point(73, 3);
            this.Label12.Name = "Label12";
            this.Label12.Size = new System.Drawing.Size(83, 12);
            this.Label12.TabIndex = 9;
            this.Label12.Text = "ActiveBoard :";
            // 
            // lblVcenter
            // 
            this.lblVcenter.AutoSize = true;
            this.lblVcenter.Location = new System.Drawing.Point(21, 173);
            this.lblVcenter.Name = "lblVcenter";
            this.lblVcenter.Size = new System.Drawing.Size(21, 12);
            this.lblVcenter.TabIndex = 8;
            this.lblVcenter.Text = "0V";
            // 
            // lblBoardVDown
            // 
            this.lblBoardVDown.AutoSize = true;
            this.lblBoardVDown.Location = new System.Drawing.Point(7, 276);
            this.lblBoardVDown.Name = "lblBoardVDown";
            this.lblBoardVDown.Size = new System.Drawing.Size(48, 12);
            this.lblBoardVDown.TabIndex = 7;
            this.lblBoardVDown.Text = "EMPTY";
            // 
            // lblBoardVUp
            // 
            this.lblBoardVUp.AutoSize = true;
            this.lblBoardVUp.Location = new System.Drawing.Point(7, 80);
            this.lblBoardVUp.Name = "lblBoardVUp";
            this.lblBoardVUp.Size = new System.Drawing.Size(48, 12);
            this.lblBoardVUp.TabIndex = 6;
            this.lblBoardVUp.Text = "EMPTY";
            // 
            // pbxShow
            // 
            this.pbxShow.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow.Location = new System.Drawing.Point(72, 80);
            this.pbxShow.Name = "pbxShow";
            this.pbxShow.Size = new System.Drawing.Size(540, 208);
            this.pbxShow.TabIndex = 5;
            this.pbxShow.TabStop = false;
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.ForeColor = System.Drawing.Color.Indigo;
            this.Label3.Location = new System.Drawing.Point(213, 3);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(68, 12);
            this.Label3.TabIndex = 4;
            this.Label3.Text = "CardType :";
            // 
            // nudActiveBoard
            // 
            this.nudActiveBoard.Enabled = false;
            this.nudActiveBoard.Location = new System.Drawing.Point(162, 1);
            this.nudActiveBoard.Name = "nudActiveBoard";
            this.nudActiveBoard.Size = new System.Drawing.Size(45, 22);
            this.nudActiveBoard.TabIndex = 3;
            // 
            // cbxInputRange
            // 
            this.cbxInputRange.FormattingEnabled = true;
            this.cbxInputRange.ItemHeight = 12;
            this.cbxInputRange.Location = new System.Drawing.Point(487, 0);
            this.cbxInputRange.MaxDropDownItems = 12;
            this.cbxInputRange.Name = "cbxInputRange";
            this.cbxInputRange.Size = new System.Drawing.Size(125, 20);
            this.cbxInputRange.TabIndex = 2;
            // 
            // label2
            // 
            this.label2.AutoSize = true;
            this.label2.ForeColor = System.Drawing.Color.Indigo;
            this.label2.Location = new System.Drawing.Point(399, 3);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(82, 12);
            this.label2.TabIndex = 1;
            this.label2.Text = "InputRange : ";
            // 
            // cbxCardType
            // 
            this.cbxCardType.DisplayMember = "1";
            this.cbxCardType.FormattingEnabled = true;
            this.cbxCardType.Items.AddRange(new object[] {
            "PCI-1800L",
            "PCI-1802L",
            "PCI-1800H",
            "PCI-1802H"});
            this.cbxCardType.Location = new System.Drawing.Point(287, 0);
            this.cbxCardType.Name = "cbxCardType";
            this.cbxCardType.Size = new System.Drawing.Size(106, 20);
            this.cbxCardType.TabIndex = 0;
            this.cbxCardType.SelectedIndexChanged += new System.EventHandler(this.cbxCardType_SelectedIndexChanged);
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.ControlDarkDark;
            this.ClientSize = new System.Drawing.Size(647, 335);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Controls.Add(this.lblTotalBoard);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.GroupBox0);
            this.Name = "Form1";
            this.Text = "PCI-180X Card 0 continuous capture";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.Load += new System.EventHandler(this.Form1_Load);
            this.GroupBox0.ResumeLayout(false);
            this.GroupBox0.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

		}
		internal System.Windows.Forms.Button btnExit;
		internal System.Windows.Forms.Button btnActive;
		internal System.Windows.Forms.Label lblTotalBoard;
		internal System.Windows.Forms.Label Label1;
		internal System.Windows.Forms.GroupBox GroupBox0;
        internal System.Windows.Forms.TextBox txbConnectInfo;
		internal System.Windows.Forms.Label Label5;
		internal System.Windows.Forms.Label Label4;
		internal System.Windows.Forms.NumericUpDown nudSamplingRate;
		internal System.Windows.Forms.Label Label14;
		internal System.Windows.Forms.ComboBox cbxJP1Setting;
		internal System.Windows.Forms.Label Label15;
		internal System.Windows.Forms.Label Label17;
		internal System.Windows.Forms.Label Label19;
		internal System.Windows.Forms.ComboBox cbxGreenLine;
		internal System.Windows.Forms.ComboBox cbxBlueLine;
		internal System.Windows.Forms.ComboBox cbxRedLine;
		internal System.Windows.Forms.NumericUpDown nudSamplingAmount;
		internal System.Windows.Forms.Label Label12;
		internal System.Windows.Forms.Label lblVcenter;
		internal System.Windows.Forms.Label lblBoardVDown;
		internal System.Windows.Forms.Label lblBoardVUp;
		internal System.Windows.Forms.PictureBox pbxShow;
		internal System.Windows.Forms.Label Label3;
		internal System.Windows.Forms.NumericUpDown nudActiveBoard;
		internal System.Windows.Forms.ComboBox cbxInputRange;
		internal System.Windows.Forms.Label label2;
		internal System.Windows.Forms.ComboBox cbxCardType;
		#endregion
		public Form1()
		{
			InitializeComponent();
		}
	}
}
