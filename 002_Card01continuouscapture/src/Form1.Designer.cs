namespace Card_0_1_continuous_capture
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
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.Label7 = new System.Windows.Forms.Label();
            this.Label8 = new System.Windows.Forms.Label();
            this.nudSamplingRate1 = new System.Windows.Forms.NumericUpDown();
            this.Label9 = new System.Windows.Forms.Label();
            this.cbxJP1Setting1 = new System.Windows.Forms.ComboBox();
            this.Label10 = new System.Windows.Forms.Label();
            this.Label11 = new System.Windows.Forms.Label();
            this.Label13 = new System.Windows.Forms.Label();
            this.cbxGreenLine1 = new System.Windows.Forms.ComboBox();
            this.cbxBlueLine1 = new System.Windows.Forms.ComboBox();
            this.cbxRedLine1 = new System.Windows.Forms.ComboBox();
            this.nudSamplingAmount1 = new System.Windows.Forms.NumericUpDown();
            this.Label16 = new System.Windows.Forms.Label();
            this.lblVcenter1 = new System.Windows.Forms.Label();
            this.lblBoardVDown1 = new System.Windows.Forms.Label();
            this.lblBoardVUp1 = new System.Windows.Forms.Label();
            this.pbxShow1 = new System.Windows.Forms.PictureBox();
            this.Label22 = new System.Windows.Forms.Label();
            this.nudActiveBoard1 = new System.Windows.Forms.NumericUpDown();
            this.cbxInputRange1 = new System.Windows.Forms.ComboBox();
            this.Label23 = new System.Windows.Forms.Label();
            this.cbxCardType1 = new System.Windows.Forms.ComboBox();
            this.btnExit = new System.Windows.Forms.Button();
            this.btnActive = new System.Windows.Forms.Button();
            this.lblTotalBoard = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.GroupBox0 = new System.Windows.Forms.GroupBox();
            this.txbConnectInfo = new System.Windows.Forms.TextBox();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label4 = new System.Windows.Forms.Label();
            this.nudSamplingRate0 = new System.Windows.Forms.NumericUpDown();
            this.Label14 = new System.Windows.Forms.Label();
            this.cbxJP1Setting0 = new System.Windows.Forms.ComboBox();
            this.Label15 = new System.Windows.Forms.Label();
            this.Label17 = new System.Windows.Forms.Label();
            this.Label19 = new System.Windows.Forms.Label();
            this.cbxGreenLine0 = new System.Windows.Forms.ComboBox();
            this.cbxBlueLine0 = new System.Windows.Forms.ComboBox();
            this.cbxRedLine0 = new System.Windows.Forms.ComboBox();
            this.nudSamplingAmount0 = new System.Windows.Forms.NumericUpDown();
            this.Label12 = new System.Windows.Forms.Label();
            this.lblVcenter0 = new System.Windows.Forms.Label();
            this.lblBoardVDown0 = new System.Windows.Forms.Label();
            this.lblBoardVUp0 = new System.Windows.Forms.Label();
            this.pbxShow0 = new System.Windows.Forms.PictureBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.nudActiveBoard0 = new System.Windows.Forms.NumericUpDown();
            this.cbxInputRange0 = new System.Windows.Forms.ComboBox();
            this.label2 = new System.Windows.Forms.Label();
            this.cbxCardType0 = new System.Windows.Forms.ComboBox();
            this.GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard1)).BeginInit();
            this.GroupBox0.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard0)).BeginInit();
            this.SuspendLayout();
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.Label7);
            this.GroupBox1.Controls.Add(this.Label8);
            this.GroupBox1.Controls.Add(this.nudSamplingRate1);
            this.GroupBox1.Controls.Add(this.Label9);
            this.GroupBox1.Controls.Add(this.cbxJP1Setting1);
            this.GroupBox1.Controls.Add(this.Label10);
            this.GroupBox1.Controls.Add(this.Label11);
            this.GroupBox1.Controls.Add(this.Label13);
            this.GroupBox1.Controls.Add(this.cbxGreenLine1);
            this.GroupBox1.Controls.Add(this.cbxBlueLine1);
            this.GroupBox1.Controls.Add(this.cbxRedLine1);
            this.GroupBox1.Controls.Add(this.nudSamplingAmount1);
            this.GroupBox1.Controls.Add(this.Label16);
            this.GroupBox1.Controls.Add(this.lblVcenter1);
            this.GroupBox1.Controls.Add(this.lblBoardVDown1);
            this.GroupBox1.Controls.Add(this.lblBoardVUp1);
            this.GroupBox1.Controls.Add(this.pbxShow1);
            this.GroupBox1.Controls.Add(this.Label22);
            this.GroupBox1.Controls.Add(this.nudActiveBoard1);
            this.GroupBox1.Controls.Add(this.cbxInputRange1);
            this.GroupBox1.Controls.Add(this.Label23);
            this.GroupBox1.Controls.Add(this.cbxCardType1);
            this.GroupBox1.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.GroupBox1.ForeColor = System.Drawing.Color.Indigo;
            this.GroupBox1.Location = new System.Drawing.Point(12, 335);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(624, 295);
            this.GroupBox1.TabIndex = 66;
            this.GroupBox1.TabStop = false;
            // 
            // Label7
            // 
            this.Label7.AutoSize = true;
            this.Label7.Location = new System.Drawing.Point(447, 28);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(109, 12);
            this.Label7.TabIndex = 43;
            this.Label7.Text = "SamplingAmount :";
            // 
            // Label8
            // 
            this.Label8.AutoSize = true;
            this.Label8.Location = new System.Drawing.Point(269, 28);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(124, 12);
            this.Label8.TabIndex = 42;
            this.Label8.Text = "SamplingRate(KHz) :";
            // 
            // nudSamplingRate1
            // 
            this.nudSamplingRate1.Location = new System.Drawing.Point(399, 26);
            this.nudSamplingRate1.Maximum = new decimal(new int[] {
            40,
            0,
            0,
            0});
            this.nudSamplingRate1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingRate1.Name = "nudSamplingRate1";
            this.nudSamplingRate1.Size = new System.Drawing.Size(42, 22);
            this.nudSamplingRate1.TabIndex = 40;
            this.nudSamplingRate1.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.Location = new System.Drawing.Point(7, 57);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(75, 12);
            this.Label9.TabIndex = 32;
            this.Label9.Text = "JP1 Setting :";
            // 
            // cbxJP1Setting1
            // 
            this.cbxJP1Setting1.FormattingEnabled = true;
            this.cbxJP1Setting1.Items.AddRange(new object[] {
            "Single-End",
            "Differential"});
            this.cbxJP1Setting1.Location = new System.Drawing.Point(88, 54);
            this.cbxJP1Setting1.Name = "cbxJP1Setting1";
            this.cbxJP1Setting1.Size = new System.Drawing.Size(89, 20);
            this.cbxJP1Setting1.TabIndex = 33;
            this.cbxJP1Setting1.SelectedIndexChanged += new System.EventHandler(this.cbxJP1Setting1_SelectedIndexChanged);
            // 
            // Label10
            // 
            this.Label10.AutoSize = true;
            this.Label10.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label10.ForeColor = System.Drawing.Color.DarkGreen;
            this.Label10.Location = new System.Drawing.Point(473, 57);
            this.Label10.Name = "Label10";
            this.Label10.Size = new System.Drawing.Size(44, 12);
            this.Label10.TabIndex = 39;
            this.Label10.Text = "───";
            // 
            // Label11
            // 
            this.Label11.AutoSize = true;
            this.Label11.ForeColor = System.Drawing.Color.Blue;
            this.Label11.Location = new System.Drawing.Point(328, 57);
            this.Label11.Name = "Label11";
            this.Label11.Size = new System.Drawing.Size(44, 12);
            this.Label11.TabIndex = 38;
            this.Label11.Text = "───";
            // 
            // Label13
            // 
            this.Label13.AutoSize = true;
            this.Label13.ForeColor = System.Drawing.Color.Red;
            this.Label13.Location = new System.Drawing.Point(183, 57);
            this.Label13.Name = "Label13";
            this.Label13.Size = new System.Drawing.Size(44, 12);
            this.Label13.TabIndex = 37;
            this.Label13.Text = "───";
            // 
            // cbxGreenLine1
            // 
            this.cbxGreenLine1.FormattingEnabled = true;
            this.cbxGreenLine1.Location = new System.Drawing.Point(523, 54);
            this.cbxGreenLine1.Name = "cbxGreenLine1";
            this.cbxGreenLine1.Size = new System.Drawing.Size(89, 20);
            this.cbxGreenLine1.TabIndex = 36;
            // 
            // cbxBlueLine1
            // 
            this.cbxBlueLine1.FormattingEnabled = true;
            this.cbxBlueLine1.Location = new System.Drawing.Point(378, 54);
            this.cbxBlueLine1.Name = "cbxBlueLine1";
            this.cbxBlueLine1.Size = new System.Drawing.Size(89, 20);
            this.cbxBlueLine1.TabIndex = 35;
            // 
            // cbxRedLine1
            // 
            this.cbxRedLine1.FormattingEnabled = true;
            this.cbxRedLine1.Location = new System.Drawing.Point(233, 54);
            this.cbxRedLine1.Name = "cbxRedLine1";
            this.cbxRedLine1.Size = new System.Drawing.Size(89, 20);
            this.cbxRedLine1.TabIndex = 34;
            // 
            // nudSamplingAmount1
            // 
            this.nudSamplingAmount1.Location = new System.Drawing.Point(562, 26);
            this.nudSamplingAmount1.Maximum = new decimal(new int[] {
            10000,
            0,
            0,
            0});
            this.nudSamplingAmount1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingAmount1.Name = "nudSamplingAmount1";
            this.nudSamplingAmount1.Size = new System.Drawing.Size(50, 22);
            this.nudSamplingAmount1.TabIndex = 17;
            this.nudSamplingAmount1.Value = new decimal(new int[] {
            200,
            0,
            0,
            0});
            // 
            // Label16
            // 
            this.Label16.AutoSize = true;
            this.Label16.Location = new System.Drawing.Point(73, 3);
            this.Label16.Name = "Label16";
            this.Label16.Size = new System.Drawing.Size(83, 12);
            this.Label16.TabIndex = 9;
            this.Label16.Text = "ActiveBoard :";
            // 
            // lblVcenter1
            // 
            this.lblVcenter1.AutoSize = true;
            this.lblVcenter1.Location = new System.Drawing.Point(21, 173);
            this.lblVcenter1.Name = "lblVcenter1";
            this.lblVcenter1.Size = new System.Drawing.Size(21, 12);
            this.lblVcenter1.TabIndex = 8;
            this.lblVcenter1.Text = "0V";
            // 
            // lblBoardVDown1
            // 
            this.lblBoardVDown1.AutoSize = true;
            this.lblBoardVDown1.Location = new System.Drawing.Point(7, 276);
            this.lblBoardVDown1.Name = "lblBoardVDown1";
            this.lblBoardVDown1.Size = new System.Drawing.Size(48, 12);
            this.lblBoardVDown1.TabIndex = 7;
            this.lblBoardVDown1.Text = "EMPTY";
            // 
            // lblBoardVUp1
            // 
            this.lblBoardVUp1.AutoSize = true;
            this.lblBoardVUp1.Location = new System.Drawing.Point(7, 80);
            this.lblBoardVUp1.Name = "lblBoardVUp1";
            this.lblBoardVUp1.Size = new System.Drawing.Size(48, 12);
            this.lblBoardVUp1.TabIndex = 6;
            this.lblBoardVUp1.Text = "EMPTY";
            // 
            // pbxShow1
            // 
            this.pbxShow1.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow1.Location = new System.Drawing.Point(72, 80);
            this.pbxShow1.Name = "pbxShow1";
            this.pbxShow1.Size = new System.Drawing.Size(540, 208);
            this.pbxShow1.TabIndex = 5;
            this.pbxShow1.TabStop = false;
            // 
            // Label22
            // 
            this.Label22.AutoSize = true;
            this.Label22.ForeColor = System.Drawing.Color.Indigo;
            this.Label22.Location = new System.Drawing.Point(213, 3);
            this.Label22.Name = "Label22";
            this.Label22.Size = new System.Drawing.Size(68, 12);
            this.Label22.TabIndex = 4;
            this.Label22.Text = "CardType :";
            // 
            // nudActiveBoard1
            // 
            this.nudActiveBoard1.Enabled = false;
            this.nudActiveBoard1.Location = new System.Drawing.Point(162, 1);
            this.nudActiveBoard1.Name = "nudActiveBoard1";
            this.nudActiveBoard1.Size = new System.Drawing.Size(45, 22);
            this.nudActiveBoard1.TabIndex = 3;
            this.nudActiveBoard1.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            // 
            // cbxInputRange1
            // 
            this.cbxInputRange1.FormattingEnabled = true;
            this.cbxInputRange1.ItemHeight = 12;
            this.cbxInputRange1.Location = new System.Drawing.Point(487, 0);
            this.cbxInputRange1.MaxDropDownItems = 12;
            this.cbxInputRange1.Name = "cbxInputRange1";
            this.cbxInputRange1.Size = new System.Drawing.Size(125, 20);
            this.cbxInputRange1.TabIndex = 2;
            // 
            // Label23
            // 
            this.Label23.AutoSize = true;
            this.Label23.ForeColor = System.Drawing.Color.Indigo;
            this.Label23.Location = new System.Drawing.Point(399, 3);
            this.Label23.Name = "Label23";
            this.Label23.Size = new System.Drawing.Size(82, 12);
            this.Label23.TabIndex = 1;
            this.Label23.Text = "InputRange : ";
            // 
            // cbxCardType1
            // 
            this.cbxCardType1.DisplayMember = "1";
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
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(545, 5);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(75, 23);
            this.btnExit.TabIndex = 65;
            this.btnExit.Text = "Exit";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnActive
            // 
            this.btnActive.Location = new System.Drawing.Point(464, 5);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(75, 23);
            this.btnActive.TabIndex = 64;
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
            this.lblTotalBoard.TabIndex = 62;
            this.lblTotalBoard.Text = "EMPTY";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(12, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(64, 12);
            this.Label1.TabIndex = 61;
            this.Label1.Text = "TotalBoard :";
            // 
            // GroupBox0
            // 
            this.GroupBox0.Controls.Add(this.txbConnectInfo);
            this.GroupBox0.Controls.Add(this.Label5);
            this.GroupBox0.Controls.Add(this.Label4);
            this.GroupBox0.Controls.Add(this.nudSamplingRate0);
            this.GroupBox0.Controls.Add(this.Label14);
            this.GroupBox0.Controls.Add(this.cbxJP1Setting0);
            this.GroupBox0.Controls.Add(this.Label15);
            this.GroupBox0.Controls.Add(this.Label17);
            this.GroupBox0.Controls.Add(this.Label19);
            this.GroupBox0.Controls.Add(this.cbxGreenLine0);
            this.GroupBox0.Controls.Add(this.cbxBlueLine0);
            this.GroupBox0.Controls.Add(this.cbxRedLine0);
            this.GroupBox0.Controls.Add(this.nudSamplingAmount0);
            this.GroupBox0.Controls.Add(this.Label12);
            this.GroupBox0.Controls.Add(this.lblVcenter0);
            this.GroupBox0.Controls.Add(this.lblBoardVDown0);
            this.GroupBox0.Controls.Add(this.lblBoardVUp0);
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
            this.GroupBox0.Size = new System.Drawing.Size(624, 295);
            this.GroupBox0.TabIndex = 63;
            this.GroupBox0.TabStop = false;
            // 
            // txbConnectInfo
            // 
            this.txbConnectInfo.Location = new System.Drawing.Point(72, 80);
            this.txbConnectInfo.Multiline = true;
            this.txbConnectInfo.Name = "txbConnectInfo";
            this.txbConnectInfo.Size = new System.Drawing.Size(540, 208);
            this.txbConnectInfo.TabIndex = 68;
            this.txbConnectInfo.Text = "Signal Ended\r\n\r\n1.Please connect  \r\n   Analog input 0-31 of con3 with extern" +
                "al signal\r\n   Analog ground of con3 with analog ground\r\n\r\n2.Select channe" +
                "l for blue line & red line\r\n\r\n3.Click Active \r\n\r\n";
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
            // nudSamplingRate0
            // 
            this.nudSamplingRate0.Location = new System.Drawing.Point(399, 26);
            this.nudSamplingRate0.Maximum = new decimal(new int[] {
            40,
            0,
            0,
            0});
            this.nudSamplingRate0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingRate0.Name = "nudSamplingRate0";
            this.nudSamplingRate0.Size = new System.Drawing.Size(42, 22);
            this.nudSamplingRate0.TabIndex = 40;
            this.nudSamplingRate0.Value = new decimal(new int[] {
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
            // cbxJP1Setting0
            // 
            this.cbxJP1Setting0.FormattingEnabled = true;
            this.cbxJP1Setting0.Items.AddRange(new object[] {
            "Single-End",
            "Differential"});
            this.cbxJP1Setting0.Location = new System.Drawing.Point(88, 54);
            this.cbxJP1Setting0.Name = "cbxJP1Setting0";
            this.cbxJP1Setting0.Size = new System.Drawing.Size(89, 20);
            this.cbxJP1Setting0.TabIndex = 33;
            this.cbxJP1Setting0.SelectedIndexChanged += new System.EventHandler(this.cbxJP1Setting0_SelectedIndexChanged);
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
            // cbxGreenLine0
            // 
            this.cbxGreenLine0.FormattingEnabled = true;
            this.cbxGreenLine0.Location = new System.Drawing.Point(523, 54);
            this.cbxGreenLine0.Name = "cbxGreenLine0";
            this.cbxGreenLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxGreenLine0.TabIndex = 36;
            // 
            // cbxBlueLine0
            // 
            this.cbxBlueLine0.FormattingEnabled = true;
            this.cbxBlueLine0.Location = new System.Drawing.Point(378, 54);
            this.cbxBlueLine0.Name = "cbxBlueLine0";
            this.cbxBlueLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxBlueLine0.TabIndex = 35;
            // 
            // cbxRedLine0
            // 
            this.cbxRedLine0.FormattingEnabled = true;
            this.cbxRedLine0.Location = new System.Drawing.Point(233, 54);
            this.cbxRedLine0.Name = "cbxRedLine0";
            this.cbxRedLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxRedLine0.TabIndex = 34;
            // 
            // nudSamplingAmount0
            // 
            this.nudSamplingAmount0.Location = new System.Drawing.Point(562, 26);
            this.nudSamplingAmount0.Maximum = new decimal(new int[] {
            10000,
            0,
            0,
            0});
            this.nudSamplingAmount0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingAmount0.Name = "nudSamplingAmount0";
            this.nudSamplingAmount0.Size = new System.Drawing.Size(50, 22);
            this.nudSamplingAmount0.TabIndex = 17;
            this.nudSamplingAmount0.Value = new decimal(new int[] {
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
            // lblVcenter0
            // 
            this.lblVcenter0.AutoSize = true;
            this.lblVcenter0.Location = new System.Drawing.Point(21, 173);
            this.lblVcenter0.Name = "lblVcenter0";
            this.lblVcenter0.Size = new System.Drawing.Size(21, 12);
            this.lblVcenter0.TabIndex = 8;
            this.lblVcenter0.Text = "0V";
            // 
            // lblBoardVDown0
            // 
            this.lblBoardVDown0.AutoSize = true;
            this.lblBoardVDown0.Location = new System.Drawing.Point(7, 276);
            this.lblBoardVDown0.Name = "lblBoardVDown0";
            this.lblBoardVDown0.Size = new System.Drawing.Size(48, 12);
            this.lblBoardVDown0.TabIndex = 7;
            this.lblBoardVDown0.Text = "EMPTY";
            // 
            // lblBoardVUp0
            // 
            this.lblBoardVUp0.AutoSize = true;
            this.lblBoardVUp0.Location = new System.Drawing.Point(7, 80);
            this.lblBoardVUp0.Name = "lblBoardVUp0";
            this.lblBoardVUp0.Size = new System.Drawing.Size(48, 12);
            this.lblBoardVUp0.TabIndex = 6;
            this.lblBoardVUp0.Text = "EMPTY";
            // 
            // pbxShow0
            // 
            this.pbxShow0.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow0.Location = new System.Drawing.Point(72, 80);
            this.pbxShow0.Name = "pbxShow0";
            this.pbxShow0.Size = new System.Drawing.Size(540, 208);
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
            this.nudActiveBoard0.Enabled = false;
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
            this.cbxInputRange0.Size = new System.Drawing.Size(125, 20);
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
            this.ClientSize = new System.Drawing.Size(648, 640);
            this.Controls.Add(this.GroupBox1);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Controls.Add(this.lblTotalBoard);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.GroupBox0);
            this.Name = "Form1";
            this.Text = "PCI-180X card 0 & card 1 continuous capture";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.Load += new System.EventHandler(this.Form1_Load);
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard1)).EndInit();
            this.GroupBox0.ResumeLayout(false);
            this.GroupBox0.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard0)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion
        internal System.Windows.Forms.GroupBox GroupBox1;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.NumericUpDown nudSamplingRate1;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.ComboBox cbxJP1Setting1;
        internal System.Windows.Forms.Label Label10;
        internal System.Windows.Forms.Label Label11;
        internal System.Windows.Forms.Label Label13;
        internal System.Windows.Forms.ComboBox cbxGreenLine1;
        internal System.Windows.Forms.ComboBox cbxBlueLine1;
        internal System.Windows.Forms.ComboBox cbxRedLine1;
        internal System.Windows.Forms.NumericUpDown nudSamplingAmount1;
        internal System.Windows.Forms.Label Label16;
        internal System.Windows.Forms.Label lblVcenter1;
        internal System.Windows.Forms.Label lblBoardVDown1;
        internal System.Windows.Forms.Label lblBoardVUp1;
        internal System.Windows.Forms.PictureBox pbxShow1;
        internal System.Windows.Forms.Label Label22;
        internal System.Windows.Forms.NumericUpDown nudActiveBoard1;
        internal System.Windows.Forms.ComboBox cbxInputRange1;
        internal System.Windows.Forms.Label Label23;
        internal System.Windows.Forms.ComboBox cbxCardType1;
        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.Button btnActive;
        internal System.Windows.Forms.Label lblTotalBoard;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.GroupBox GroupBox0;
        internal System.Windows.Forms.TextBox txbConnectInfo;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.NumericUpDown nudSamplingRate0;
        internal System.Windows.Forms.Label Label14;
        internal System.Windows.Forms.ComboBox cbxJP1Setting0;
        internal System.Windows.Forms.Label Label15;
        internal System.Windows.Forms.Label Label17;
        internal System.Windows.Forms.Label Label19;
        internal System.Windows.Forms.ComboBox cbxGreenLine0;
        internal System.Windows.Forms.ComboBox cbxBlueLine0;
        internal System.Windows.Forms.ComboBox cbxRedLine0;
        internal System.Windows.Forms.NumericUpDown nudSamplingAmount0;
        internal System.Windows.Forms.Label Label12;
        internal System.Windows.Forms.Label lblVcenter0;
        internal System.Windows.Forms.Label lblBoardVDown0;
        internal System.Windows.Forms.Label lblBoardVUp0;
        internal System.Windows.Forms.PictureBox pbxShow0;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.NumericUpDown nudActiveBoard0;
        internal System.Windows.Forms.ComboBox cbxInputRange0;
        internal System.Windows.Forms.Label label2;
        internal System.Windows.Forms.ComboBox cbxCardType0;
    }
}
