namespace ADsPolling
{
    partial class Form1
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.nudSamplingAmount = new System.Windows.Forms.NumericUpDown();
            this.Label14 = new System.Windows.Forms.Label();
            this.btnExit = new System.Windows.Forms.Button();
            this.btnActive = new System.Windows.Forms.Button();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.ckbBoardEnable1 = new System.Windows.Forms.CheckBox();
            this.Label13 = new System.Windows.Forms.Label();
            this.Label7 = new System.Windows.Forms.Label();
            this.lblBoard1VDown = new System.Windows.Forms.Label();
            this.lblBoard1VUp = new System.Windows.Forms.Label();
            this.pbxShow1 = new System.Windows.Forms.PictureBox();
            this.Label10 = new System.Windows.Forms.Label();
            this.nudActiveBoard1 = new System.Windows.Forms.NumericUpDown();
            this.cbxInputRange1 = new System.Windows.Forms.ComboBox();
            this.Label11 = new System.Windows.Forms.Label();
            this.cbxCardType1 = new System.Windows.Forms.ComboBox();
            this.lblTotalBoard = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.GroupBox0 = new System.Windows.Forms.GroupBox();
            this.txbConnectInfo = new System.Windows.Forms.TextBox();
            this.Label12 = new System.Windows.Forms.Label();
            this.Label6 = new System.Windows.Forms.Label();
            this.lblBoard0VDown = new System.Windows.Forms.Label();
            this.lblBoard0VUp = new System.Windows.Forms.Label();
            this.pbxShow0 = new System.Windows.Forms.PictureBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.nudActiveBoard0 = new System.Windows.Forms.NumericUpDown();
            this.cbxInputRange0 = new System.Windows.Forms.ComboBox();
            this.label2 = new System.Windows.Forms.Label();
            this.cbxCardType0 = new System.Windows.Forms.ComboBox();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount)).BeginInit();
            this.GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard1)).BeginInit();
            this.GroupBox0.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard0)).BeginInit();
            this.SuspendLayout();
            // 
            // nudSamplingAmount
            // 
            this.nudSamplingAmount.Location = new System.Drawing.Point(396, 7);
            this.nudSamplingAmount.Maximum = new decimal(new int[] {
            1000,
            0,
            0,
            0});
            this.nudSamplingAmount.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingAmount.Name = "nudSamplingAmount";
            this.nudSamplingAmount.Size = new System.Drawing.Size(53, 22);
            this.nudSamplingAmount.TabIndex = 38;
            this.nudSamplingAmount.Value = new decimal(new int[] {
            200,
            0,
            0,
            0});
            // 
            // Label14
            // 
            this.Label14.AutoSize = true;
            this.Label14.Location = new System.Drawing.Point(297, 9);
            this.Label14.Name = "Label14";
            this.Label14.Size = new System.Drawing.Size(93, 12);
            this.Label14.TabIndex = 37;
            this.Label14.Text = "SamplingAmount :";
            // 
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(545, 5);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(75, 23);
            this.btnExit.TabIndex = 36;
            this.btnExit.Text = "Exit";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnActive
            // 
            this.btnActive.Location = new System.Drawing.Point(464, 5);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(75, 23);
            this.btnActive.TabIndex = 35;
            this.btnActive.Text = "Active";
            this.btnActive.UseVisualStyleBackColor = true;
            this.btnActive.Click += new System.EventHandler(this.btnActive_Click);
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.ckbBoardEnable1);
            this.GroupBox1.Controls.Add(this.Label13);
            this.GroupBox1.Controls.Add(this.Label7);
            this.GroupBox1.Controls.Add(this.lblBoard1VDown);
            this.GroupBox1.Controls.Add(this.lblBoard1VUp);
            this.GroupBox1.Controls.Add(this.pbxShow1);
            this.GroupBox1.Controls.Add(this.Label10);
            this.GroupBox1.Controls.Add(this.nudActiveBoard1);
            this.GroupBox1.Controls.Add(this.cbxInputRange1);
            this.GroupBox1.Controls.Add(this.Label11);
            this.GroupBox1.Controls.Add(this.cbxCardType1);
            this.GroupBox1.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.GroupBox1.ForeColor = System.Drawing.Color.Red;
            this.GroupBox1.Location = new System.Drawing.Point(12, 253);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(614, 202);
            this.GroupBox1.TabIndex = 34;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Enable";
            // 
            // ckbBoardEnable1
            // 
            this.ckbBoardEnable1.AutoSize = true;
            this.ckbBoardEnable1.Location = new System.Drawing.Point(52, 0);
            this.ckbBoardEnable1.Name = "ckbBoardEnable1";
            this.ckbBoardEnable1.Size = new System.Drawing.Size(15, 14);
            this.ckbBoardEnable1.TabIndex = 11;
            this.ckbBoardEnable1.UseVisualStyleBackColor = true;
            // 
            // Label13
            // 
            this.Label13.AutoSize = true;
            this.Label13.ForeColor = System.Drawing.Color.Indigo;
            this.Label13.Location = new System.Drawing.Point(73, 3);
            this.Label13.Name = "Label13";
            this.Label13.Size = new System.Drawing.Size(83, 12);
            this.Label13.TabIndex = 10;
            this.Label13.Text = "ActiveBoard :";
            // 
            // Label7
            // 
            this.Label7.AutoSize = true;
            this.Label7.ForeColor = System.Drawing.Color.Indigo;
            this.Label7.Location = new System.Drawing.Point(27, 104);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(21, 12);
            this.Label7.TabIndex = 8;
            this.Label7.Text = "0V";
            // 
            // lblBoard1VDown
            // 
            this.lblBoard1VDown.AutoSize = true;
            this.lblBoard1VDown.ForeColor = System.Drawing.Color.Indigo;
            this.lblBoard1VDown.Location = new System.Drawing.Point(6, 184);
            this.lblBoard1VDown.Name = "lblBoard1VDown";
            this.lblBoard1VDown.Size = new System.Drawing.Size(48, 12);
            this.lblBoard1VDown.TabIndex = 7;
            this.lblBoard1VDown.Text = "EMPTY";
            // 
            // lblBoard1VUp
            // 
            this.lblBoard1VUp.AutoSize = true;
            this.lblBoard1VUp.ForeColor = System.Drawing.Color.Indigo;
            this.lblBoard1VUp.Location = new System.Drawing.Point(6, 26);
            this.lblBoard1VUp.Name = "lblBoard1VUp";
            this.lblBoard1VUp.Size = new System.Drawing.Size(48, 12);
            this.lblBoard1VUp.TabIndex = 6;
            this.lblBoard1VUp.Text = "EMPTY";
            // 
            // pbxShow1
            // 
            this.pbxShow1.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow1.Location = new System.Drawing.Point(72, 26);
            this.pbxShow1.Name = "pbxShow1";
            this.pbxShow1.Size = new System.Drawing.Size(536, 170);
            this.pbxShow1.TabIndex = 5;
            this.pbxShow1.TabStop = false;
            // 
            // Label10
            // 
            this.Label10.AutoSize = true;
            this.Label10.ForeColor = System.Drawing.Color.Indigo;
            this.Label10.Location = new System.Drawing.Point(213, 3);
            this.Label10.Name = "Label10";
            this.Label10.Size = new System.Drawing.Size(68, 12);
            this.Label10.TabIndex = 4;
            this.Label10.Text = "CardType :";
            // 
            // nudActiveBoard1
            // 
            this.nudActiveBoard1.Location = new System.Drawing.Point(162, 0);
            this.nudActiveBoard1.Name = "nudActiveBoard1";
            this.nudActiveBoard1.Size = new System.Drawing.Size(45, 22);
            this.nudActiveBoard1.TabIndex = 3;
            // 
            // cbxInputRange1
            // 
            this.cbxInputRange1.FormattingEnabled = true;
            this.cbxInputRange1.ItemHeight = 12;
            this.cbxInputRange1.Location = new System.Drawing.Point(487, 0);
            this.cbxInputRange1.MaxDropDownItems = 12;
            this.cbxInputRange1.Name = "cbxInputRange1";
            this.cbxInputRange1.Size = new System.Drawing.Size(121, 20);
            this.cbxInputRange1.TabIndex = 2;
            // 
            // Label11
            // 
            this.Label11.AutoSize = true;
            this.Label11.ForeColor = System.Drawing.Color.Indigo;
            this.Label11.Location = new System.Drawing.Point(399, 3);
            this.Label11.Name = "Label11";
            this.Label11.Size = new System.Drawing.Size(82, 12);
            this.Label11.TabIndex = 1;
            this.Label11.Text = "InputRange : ";
            // 
            // cbxCardType1
            // 
            this.cbxCardType1.FormattingEnabled = true;
            this.cbxCardType1.Items.AddRange(new object[] {
            "PCI-1800L",
            "PCI-1802L",
            "PCI-1800H",
            "PCI-1802H"});
            this.cbxCardType1.Location = new System.Drawing.Point(287, 0);
            this.cbxCardType1.Name = "cbxCardType1";
            this.cbxCardType1.Size = new System.Drawing.Size(106, 20);
            this.cbxCardType1.TabIndex = 0;
            this.cbxCardType1.SelectedIndexChanged += new System.EventHandler(this.cbxCardType_SelectedIndexChanged);
            // 
            // lblTotalBoard
            // 
            this.lblTotalBoard.AutoSize = true;
            this.lblTotalBoard.Location = new System.Drawing.Point(82, 9);
            this.lblTotalBoard.Name = "lblTotalBoard";
            this.lblTotalBoard.Size = new System.Drawing.Size(43, 12);
            this.lblTotalBoard.TabIndex = 32;
            this.lblTotalBoard.Text = "EMPTY";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(12, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(64, 12);
            this.Label1.TabIndex = 31;
            this.Label1.Text = "TotalBoard :";
            // 
            // GroupBox0
            // 
            this.GroupBox0.Controls.Add(this.txbConnectInfo);
            this.GroupBox0.Controls.Add(this.Label12);
            this.GroupBox0.Controls.Add(this.Label6);
            this.GroupBox0.Controls.Add(this.lblBoard0VDown);
            this.GroupBox0.Controls.Add(this.lblBoard0VUp);
            this.GroupBox0.Controls.Add(this.pbxShow0);
            this.GroupBox0.Controls.Add(this.Label3);
            this.GroupBox0.Controls.Add(this.nudActiveBoard0);
            this.GroupBox0.Controls.Add(this.cbxInputRange0);
            this.GroupBox0.Controls.Add(this.label2);
            this.GroupBox0.Controls.Add(this.cbxCardType0);
            this.GroupBox0.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.GroupBox0.ForeColor = System.Drawing.Color.Indigo;
            this.GroupBox0.Location = new System.Drawing.Point(12, 34);
            this.GroupBox0.Name = "GroupBox0";
            this.GroupBox0.Size = new System.Drawing.Size(614, 202);
            this.GroupBox0.TabIndex = 33;
            this.GroupBox0.TabStop = false;
            // 
            // txbConnectInfo
            // 
            this.txbConnectInfo.Location = new System.Drawing.Point(72, 26);
            this.txbConnectInfo.Multiline = true;
            this.txbConnectInfo.Name = "txbConnectInfo";
            this.txbConnectInfo.Size = new System.Drawing.Size(536, 170);
            this.txbConnectInfo.TabIndex = 10;
            this.txbConnectInfo.Text = resources.GetString("txbConnectInfo.Text");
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
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.Location = new System.Drawing.Point(27, 104);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(21, 12);
            this.Label6.TabIndex = 8;
            this.Label6.Text = "0V";
            // 
            // lblBoard0VDown
            // 
            this.lblBoard0VDown.AutoSize = true;
            this.lblBoard0VDown.Location = new System.Drawing.Point(6, 184);
            this.lblBoard0VDown.Name = "lblBoard0VDown";
            this.lblBoard0VDown.Size = new System.Drawing.Size(48, 12);
            this.lblBoard0VDown.TabIndex = 7;
            this.lblBoard0VDown.Text = "EMPTY";
            // 
            // lblBoard0VUp
            // 
            this.lblBoard0VUp.AutoSize = true;
            this.lblBoard0VUp.Location = new System.Drawing.Point(6, 26);
            this.lblBoard0VUp.Name = "lblBoard0VUp";
            this.lblBoard0VUp.Size = new System.Drawing.Size(48, 12);
            this.lblBoard0VUp.TabIndex = 6;
            this.lblBoard0VUp.Text = "EMPTY";
            // 
            // pbxShow0
            // 
            this.pbxShow0.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow0.Location = new System.Drawing.Point(72, 26);
            this.pbxShow0.Name = "pbxShow0";
            this.pbxShow0.Size = new System.Drawing.Size(536, 170);
            this.pbxShow0.TabIndex = 5;
            this.pbxShow0.TabStop = false;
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
            // nudActiveBoard0
            // 
            this.nudActiveBoard0.Location = new System.Drawing.Point(162, 1);
            this.nudActiveBoard0.Name = "nudActiveBoard0";
            this.nudActiveBoard0.Size = new System.Drawing.Size(45, 22);
            this.nudActiveBoard0.TabIndex = 3;
            // 
            // cbxInputRange0
            // 
            this.cbxInputRange0.FormattingEnabled = true;
            this.cbxInputRange0.ItemHeight = 12;
            this.cbxInputRange0.Location = new System.Drawing.Point(487, 0);
            this.cbxInputRange0.MaxDropDownItems = 12;
            this.cbxInputRange0.Name = "cbxInputRange0";
            this.cbxInputRange0.Size = new System.Drawing.Size(121, 20);
            this.cbxInputRange0.TabIndex = 2;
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
            // cbxCardType0
            // 
            this.cbxCardType0.DisplayMember = "1";
            this.cbxCardType0.FormattingEnabled = true;
            this.cbxCardType0.Items.AddRange(new object[] {
            "PCI-1800L",
            "PCI-1802L",
            "PCI-1800H",
            "PCI-1802H"});
            this.cbxCardType0.Location = new System.Drawing.Point(287, 0);
            this.cbxCardType0.Name = "cbxCardType0";
            this.cbxCardType0.Size = new System.Drawing.Size(106, 20);
            this.cbxCardType0.TabIndex = 0;
            this.cbxCardType0.SelectedIndexChanged += new System.EventHandler(this.cbxCardType_SelectedIndexChanged);
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.ControlDarkDark;
            this.ClientSize = new System.Drawing.Size(639, 467);
            this.Controls.Add(this.nudSamplingAmount);
            this.Controls.Add(this.Label14);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Controls.Add(this.GroupBox1);
            this.Controls.Add(this.lblTotalBoard);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.GroupBox0);
            this.Name = "Form1";
            this.Text = "PCI-180X ADsPolling";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.Load += new System.EventHandler(this.Form1_Load);
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount)).EndInit();
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard1)).EndInit();
            this.GroupBox0.ResumeLayout(false);
            this.GroupBox0.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard0)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        internal System.Windows.Forms.NumericUpDown nudSamplingAmount;
        internal System.Windows.Forms.Label Label14;
        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.Button btnActive;
        internal System.Windows.Forms.GroupBox GroupBox1;
        internal System.Windows.Forms.CheckBox ckbBoardEnable1;
        internal System.Windows.Forms.Label Label13;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.Label lblBoard1VDown;
        internal System.Windows.Forms.Label lblBoard1VUp;
        internal System.Windows.Forms.PictureBox pbxShow1;
        internal System.Windows.Forms.Label Label10;
        internal System.Windows.Forms.NumericUpDown nudActiveBoard1;
        internal System.Windows.Forms.ComboBox cbxInputRange1;
        internal System.Windows.Forms.Label Label11;
        internal System.Windows.Forms.ComboBox cbxCardType1;
        internal System.Windows.Forms.Label lblTotalBoard;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.GroupBox GroupBox0;
        internal System.Windows.Forms.TextBox txbConnectInfo;
        internal System.Windows.Forms.Label Label12;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.Label lblBoard0VDown;
        internal System.Windows.Forms.Label lblBoard0VUp;
        internal System.Windows.Forms.PictureBox pbxShow0;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.NumericUpDown nudActiveBoard0;
        internal System.Windows.Forms.ComboBox cbxInputRange0;
        internal System.Windows.Forms.Label label2;
        internal System.Windows.Forms.ComboBox cbxCardType0;
    }
}
