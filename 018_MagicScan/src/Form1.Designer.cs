namespace MagicScan
{
    partial class Form1
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.btnExit = new System.Windows.Forms.Button();
            this.btnActive = new System.Windows.Forms.Button();
            this.lblTotalBoard = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.GroupBox0 = new System.Windows.Forms.GroupBox();
            this.txbConnectInfo = new System.Windows.Forms.TextBox();
            this.plAdvancedSetting0 = new System.Windows.Forms.Panel();
            this.cbxAlarmType0 = new System.Windows.Forms.ComboBox();
            this.nudLowAlarm0 = new System.Windows.Forms.NumericUpDown();
            this.Label25 = new System.Windows.Forms.Label();
            this.nudHighAlarm0 = new System.Windows.Forms.NumericUpDown();
            this.Label24 = new System.Windows.Forms.Label();
            this.Label8 = new System.Windows.Forms.Label();
            this.nudAverage0 = new System.Windows.Forms.NumericUpDown();
            this.cbxAdvancedSetting0 = new System.Windows.Forms.CheckBox();
            this.Label28 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label34 = new System.Windows.Forms.Label();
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
            this.lblBoard0VDown = new System.Windows.Forms.Label();
            this.lblBoard0VUp = new System.Windows.Forms.Label();
            this.pbxShow0 = new System.Windows.Forms.PictureBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.nudActiveBoard0 = new System.Windows.Forms.NumericUpDown();
            this.cbxInputRange0 = new System.Windows.Forms.ComboBox();
            this.label2 = new System.Windows.Forms.Label();
            this.cbxCardType0 = new System.Windows.Forms.ComboBox();
            this.ckbBoardEnable1 = new System.Windows.Forms.CheckBox();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.plAdvancedSetting1 = new System.Windows.Forms.Panel();
            this.cbxAlarmType1 = new System.Windows.Forms.ComboBox();
            this.nudLowAlarm1 = new System.Windows.Forms.NumericUpDown();
            this.nudHighAlarm1 = new System.Windows.Forms.NumericUpDown();
            this.Label18 = new System.Windows.Forms.Label();
            this.Label16 = new System.Windows.Forms.Label();
            this.Label9 = new System.Windows.Forms.Label();
            this.cbxAdvancedSetting1 = new System.Windows.Forms.CheckBox();
            this.nudAverage1 = new System.Windows.Forms.NumericUpDown();
            this.Label33 = new System.Windows.Forms.Label();
            this.Label29 = new System.Windows.Forms.Label();
            this.Label26 = new System.Windows.Forms.Label();
            this.Label27 = new System.Windows.Forms.Label();
            this.nudSamplingRate1 = new System.Windows.Forms.NumericUpDown();
            this.nudSamplingAmount1 = new System.Windows.Forms.NumericUpDown();
            this.Label20 = new System.Windows.Forms.Label();
            this.cbxJP1Setting1 = new System.Windows.Forms.ComboBox();
            this.Label21 = new System.Windows.Forms.Label();
            this.Label22 = new System.Windows.Forms.Label();
            this.Label23 = new System.Windows.Forms.Label();
            this.cbxGreenLine1 = new System.Windows.Forms.ComboBox();
            this.cbxBlueLine1 = new System.Windows.Forms.ComboBox();
            this.cbxRedLine1 = new System.Windows.Forms.ComboBox();
            this.Label13 = new System.Windows.Forms.Label();
            this.lblVcenter1 = new System.Windows.Forms.Label();
            this.lblBoard1VDown = new System.Windows.Forms.Label();
            this.lblBoard1VUp = new System.Windows.Forms.Label();
            this.pbxShow1 = new System.Windows.Forms.PictureBox();
            this.Label10 = new System.Windows.Forms.Label();
            this.nudActiveBoard1 = new System.Windows.Forms.NumericUpDown();
            this.cbxInputRange1 = new System.Windows.Forms.ComboBox();
            this.Label11 = new System.Windows.Forms.Label();
            this.cbxCardType1 = new System.Windows.Forms.ComboBox();
            this.GroupBox0.SuspendLayout();
            this.plAdvancedSetting0.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudLowAlarm0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudHighAlarm0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAverage0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard0)).BeginInit();
            this.GroupBox1.SuspendLayout();
            this.plAdvancedSetting1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudLowAlarm1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudHighAlarm1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAverage1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard1)).BeginInit();
            this.SuspendLayout();
            // 
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(545, 5);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(75, 23);
            this.btnExit.TabIndex = 56;
            this.btnExit.Text = "Exit";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnActive
            // 
            this.btnActive.Location = new System.Drawing.Point(464, 5);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(75, 23);
            this.btnActive.TabIndex = 55;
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
            this.lblTotalBoard.TabIndex = 52;
            this.lblTotalBoard.Text = "EMPTY";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(12, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(64, 12);
            this.Label1.TabIndex = 51;
            this.Label1.Text = "TotalBoard :";
            // 
            // GroupBox0
            // 
            this.GroupBox0.Controls.Add(this.txbConnectInfo);
            this.GroupBox0.Controls.Add(this.plAdvancedSetting0);
            this.GroupBox0.Controls.Add(this.nudAverage0);
            this.GroupBox0.Controls.Add(this.cbxAdvancedSetting0);
            this.GroupBox0.Controls.Add(this.Label28);
            this.GroupBox0.Controls.Add(this.Label5);
            this.GroupBox0.Controls.Add(this.Label34);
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
            this.GroupBox0.Size = new System.Drawing.Size(624, 295);
            this.GroupBox0.TabIndex = 53;
            this.GroupBox0.TabStop = false;
            // 
            // txbConnectInfo
            // 
            this.txbConnectInfo.Location = new System.Drawing.Point(72, 106);
            this.txbConnectInfo.Multiline = true;
            this.txbConnectInfo.Name = "txbConnectInfo";
            this.txbConnectInfo.Size = new System.Drawing.Size(540, 182);
            this.txbConnectInfo.TabIndex = 67;
            this.txbConnectInfo.Text = "Signal Ended\r\n\r\n1.Please connect  \r\n   Analog input 0-31 of con3 with external signal\r\n   Analog ground  of con3 with analog ground\r\n\r\n2.Select channel for blue line & red line\r\n\r\n3.Click Active \r\n\r\n";
            // 
            // plAdvancedSetting0
            // 
            this.plAdvancedSetting0.Controls.Add(this.cbxAlarmType0);
            this.plAdvancedSetting0.Controls.Add(this.nudLowAlarm0);
            this.plAdvancedSetting0.Controls.Add(this.Label25);
            this.plAdvancedSetting0.Controls.Add(this.nudHighAlarm0);
            this.plAdvancedSetting0.Controls.Add(this.Label24);
            this.plAdvancedSetting0.Controls.Add(this.Label8);
            this.plAdvancedSetting0.Location = new System.Drawing.Point(196, 47);
            this.plAdvancedSetting0.Name = "plAdvancedSetting0";
            this.plAdvancedSetting0.Size = new System.Drawing.Size(424, 27);
            this.plAdvancedSetting0.TabIndex = 64;
            this.plAdvancedSetting0.Visible = false;
            // 
            // cbxAlarmType0
            // 
            this.cbxAlarmType0.FormattingEnabled = true;
            this.cbxAlarmType0.Items.AddRange(new object[] {
            "No Alarm",
            "High Alarm",
            "Low Alarm",
            "In Alarm",
            "Out Alarm"});
            this.cbxAlarmType0.Location = new System.Drawing.Point(332, 4);
            this.cbxAlarmType0.Name = "cbxAlarmType0";
            this.cbxAlarmType0.Size = new System.Drawing.Size(84, 20);
            this.cbxAlarmType0.TabIndex = 41;
            // 
            // nudLowAlarm0
            // 
            this.nudLowAlarm0.Location = new System.Drawing.Point(79, 5);
            this.nudLowAlarm0.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.nudLowAlarm0.Minimum = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            this.nudLowAlarm0.Name = "nudLowAlarm0";
            this.nudLowAlarm0.Size = new System.Drawing.Size(40, 22);
            this.nudLowAlarm0.TabIndex = 18;
            this.nudLowAlarm0.Value = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            // 
            // Label25
            // 
            this.Label25.AutoSize = true;
            this.Label25.Location = new System.Drawing.Point(251, 7);
            this.Label25.Name = "Label25";
            this.Label25.Size = new System.Drawing.Size(75, 12);
            this.Label25.TabIndex = 46;
            this.Label25.Text = "AlarmType :";
            // 
            // nudHighAlarm0
            // 
            this.nudHighAlarm0.Location = new System.Drawing.Point(205, 5);
            this.nudHighAlarm0.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.nudHighAlarm0.Minimum = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            this.nudHighAlarm0.Name = "nudHighAlarm0";
            this.nudHighAlarm0.Size = new System.Drawing.Size(40, 22);
            this.nudHighAlarm0.TabIndex = 19;
            this.nudHighAlarm0.Value = new decimal(new int[] {
            10,
            0,
            0,
            0});
            // 
            // Label24
            // 
            this.Label24.AutoSize = true;
            this.Label24.Location = new System.Drawing.Point(125, 7);
            this.Label24.Name = "Label24";
            this.Label24.Size = new System.Drawing.Size(74, 12);
            this.Label24.TabIndex = 45;
            this.Label24.Text = "HighAlarm :";
            // 
            // Label8
            // 
            this.Label8.AutoSize = true;
            this.Label8.Location = new System.Drawing.Point(3, 7);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(71, 12);
            this.Label8.TabIndex = 44;
            this.Label8.Text = "LowAlarm :";
            // 
            // nudAverage0
            // 
            this.nudAverage0.Location = new System.Drawing.Point(562, 26);
            this.nudAverage0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudAverage0.Name = "nudAverage0";
            this.nudAverage0.Size = new System.Drawing.Size(50, 22);
            this.nudAverage0.TabIndex = 48;
            this.nudAverage0.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            // 
            // cbxAdvancedSetting0
            // 
            this.cbxAdvancedSetting0.AutoSize = true;
            this.cbxAdvancedSetting0.Location = new System.Drawing.Point(179, 52);
            this.cbxAdvancedSetting0.Name = "cbxAdvancedSetting0";
            this.cbxAdvancedSetting0.Size = new System.Drawing.Size(15, 14);
            this.cbxAdvancedSetting0.TabIndex = 66;
            this.cbxAdvancedSetting0.UseVisualStyleBackColor = true;
            this.cbxAdvancedSetting0.CheckedChanged += new System.EventHandler(this.cbxAdvancedSetting_CheckedChanged);
            // 
            // Label28
            // 
            this.Label28.AutoSize = true;
            this.Label28.Location = new System.Drawing.Point(497, 28);
            this.Label28.Name = "Label28";
            this.Label28.Size = new System.Drawing.Size(59, 12);
            this.Label28.TabIndex = 47;
            this.Label28.Text = "Average :";
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.Location = new System.Drawing.Point(326, 28);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(109, 12);
            this.Label5.TabIndex = 43;
            this.Label5.Text = "SamplingAmount :";
            // 
            // Label34
            // 
            this.Label34.AutoSize = true;
            this.Label34.Location = new System.Drawing.Point(73, 51);
            this.Label34.Name = "Label34";
            this.Label34.Size = new System.Drawing.Size(105, 12);
            this.Label34.TabIndex = 65;
            this.Label34.Text = "Advanced setting:";
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Location = new System.Drawing.Point(148, 28);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(124, 12);
            this.Label4.TabIndex = 42;
            this.Label4.Text = "SamplingRate(KHz) :";
            // 
            // nudSamplingRate0
            // 
            this.nudSamplingRate0.Location = new System.Drawing.Point(278, 26);
            this.nudSamplingRate0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingRate0.Name = "nudSamplingRate0";
            this.nudSamplingRate0.Size = new System.Drawing.Size(42, 22);
            this.nudSamplingRate0.TabIndex = 40;
            this.nudSamplingRate0.Value = new decimal(new int[] {
            100,
            0,
            0,
            0});
            // 
            // Label14
            // 
            this.Label14.AutoSize = true;
            this.Label14.Location = new System.Drawing.Point(7, 83);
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
            this.cbxJP1Setting0.Location = new System.Drawing.Point(88, 80);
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
            this.Label15.Location = new System.Drawing.Point(473, 83);
            this.Label15.Name = "Label15";
            this.Label15.Size = new System.Drawing.Size(44, 12);
            this.Label15.TabIndex = 39;
            this.Label15.Text = "───";
            // 
            // Label17
            // 
            this.Label17.AutoSize = true;
            this.Label17.ForeColor = System.Drawing.Color.Blue;
            this.Label17.Location = new System.Drawing.Point(328, 83);
            this.Label17.Name = "Label17";
            this.Label17.Size = new System.Drawing.Size(44, 12);
            this.Label17.TabIndex = 38;
            this.Label17.Text = "───";
            // 
            // Label19
            // 
            this.Label19.AutoSize = true;
            this.Label19.ForeColor = System.Drawing.Color.Red;
            this.Label19.Location = new System.Drawing.Point(183, 83);
            this.Label19.Name = "Label19";
            this.Label19.Size = new System.Drawing.Size(44, 12);
            this.Label19.TabIndex = 37;
            this.Label19.Text = "───";
            // 
            // cbxGreenLine0
            // 
            this.cbxGreenLine0.FormattingEnabled = true;
            this.cbxGreenLine0.Location = new System.Drawing.Point(523, 80);
            this.cbxGreenLine0.Name = "cbxGreenLine0";
            this.cbxGreenLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxGreenLine0.TabIndex = 36;
            // 
            // cbxBlueLine0
            // 
            this.cbxBlueLine0.FormattingEnabled = true;
            this.cbxBlueLine0.Location = new System.Drawing.Point(378, 80);
            this.cbxBlueLine0.Name = "cbxBlueLine0";
            this.cbxBlueLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxBlueLine0.TabIndex = 35;
            // 
            // cbxRedLine0
            // 
            this.cbxRedLine0.FormattingEnabled = true;
            this.cbxRedLine0.Location = new System.Drawing.Point(233, 80);
            this.cbxRedLine0.Name = "cbxRedLine0";
            this.cbxRedLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxRedLine0.TabIndex = 34;
            // 
            // nudSamplingAmount0
            // 
            this.nudSamplingAmount0.Location = new System.Drawing.Point(441, 26);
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
            this.lblVcenter0.Location = new System.Drawing.Point(21, 191);
            this.lblVcenter0.Name = "lblVcenter0";
            this.lblVcenter0.Size = new System.Drawing.Size(21, 12);
            this.lblVcenter0.TabIndex = 8;
            this.lblVcenter0.Text = "0V";
            // 
            // lblBoard0VDown
            // 
            this.lblBoard0VDown.AutoSize = true;
            this.lblBoard0VDown.Location = new System.Drawing.Point(7, 276);
            this.lblBoard0VDown.Name = "lblBoard0VDown";
            this.lblBoard0VDown.Size = new System.Drawing.Size(48, 12);
            this.lblBoard0VDown.TabIndex = 7;
            this.lblBoard0VDown.Text = "EMPTY";
            // 
            // lblBoard0VUp
            // 
            this.lblBoard0VUp.AutoSize = true;
            this.lblBoard0VUp.Location = new System.Drawing.Point(7, 106);
            this.lblBoard0VUp.Name = "lblBoard0VUp";
            this.lblBoard0VUp.Size = new System.Drawing.Size(48, 12);
            this.lblBoard0VUp.TabIndex = 6;
            this.lblBoard0VUp.Text = "EMPTY";
            // 
            // pbxShow0
            // 
            this.pbxShow0.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow0.Location = new System.Drawing.Point(72, 106);
            this.pbxShow0.Name = "pbxShow0";
            this.pbxShow0.Size = new System.Drawing.Size(540, 182);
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
            // ckbBoardEnable1
            // 
            this.ckbBoardEnable1.AutoSize = true;
            this.ckbBoardEnable1.Location = new System.Drawing.Point(65, 335);
            this.ckbBoardEnable1.Name = "ckbBoardEnable1";
            this.ckbBoardEnable1.Size = new System.Drawing.Size(15, 14);
            this.ckbBoardEnable1.TabIndex = 50;
            this.ckbBoardEnable1.UseVisualStyleBackColor = true;
            this.ckbBoardEnable1.CheckedChanged += new System.EventHandler(this.ckbBoardEnable1_CheckedChanged);
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.plAdvancedSetting1);
            this.GroupBox1.Controls.Add(this.cbxAdvancedSetting1);
            this.GroupBox1.Controls.Add(this.nudAverage1);
            this.GroupBox1.Controls.Add(this.Label33);
            this.GroupBox1.Controls.Add(this.Label29);
            this.GroupBox1.Controls.Add(this.Label26);
            this.GroupBox1.Controls.Add(this.Label27);
            this.GroupBox1.Controls.Add(this.nudSamplingRate1);
            this.GroupBox1.Controls.Add(this.nudSamplingAmount1);
            this.GroupBox1.Controls.Add(this.Label20);
            this.GroupBox1.Controls.Add(this.cbxJP1Setting1);
            this.GroupBox1.Controls.Add(this.Label21);
            this.GroupBox1.Controls.Add(this.Label22);
            this.GroupBox1.Controls.Add(this.Label23);
            this.GroupBox1.Controls.Add(this.cbxGreenLine1);
            this.GroupBox1.Controls.Add(this.cbxBlueLine1);
            this.GroupBox1.Controls.Add(this.cbxRedLine1);
            this.GroupBox1.Controls.Add(this.Label13);
            this.GroupBox1.Controls.Add(this.lblVcenter1);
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
            this.GroupBox1.Location = new System.Drawing.Point(12, 335);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(624, 295);
            this.GroupBox1.TabIndex = 54;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Enable";
            // 
            // plAdvancedSetting1
            // 
            this.plAdvancedSetting1.Controls.Add(this.cbxAlarmType1);
            this.plAdvancedSetting1.Controls.Add(this.nudLowAlarm1);
            this.plAdvancedSetting1.Controls.Add(this.nudHighAlarm1);
            this.plAdvancedSetting1.Controls.Add(this.Label18);
            this.plAdvancedSetting1.Controls.Add(this.Label16);
            this.plAdvancedSetting1.Controls.Add(this.Label9);
            this.plAdvancedSetting1.Location = new System.Drawing.Point(196, 48);
            this.plAdvancedSetting1.Name = "plAdvancedSetting1";
            this.plAdvancedSetting1.Size = new System.Drawing.Size(424, 27);
            this.plAdvancedSetting1.TabIndex = 67;
            this.plAdvancedSetting1.Visible = false;
            // 
            // cbxAlarmType1
            // 
            this.cbxAlarmType1.FormattingEnabled = true;
            this.cbxAlarmType1.Items.AddRange(new object[] {
            "No Alarm",
            "High Alarm",
            "Low Alarm",
            "In Alarm",
            "Out Alarm"});
            this.cbxAlarmType1.Location = new System.Drawing.Point(332, 3);
            this.cbxAlarmType1.Name = "cbxAlarmType1";
            this.cbxAlarmType1.Size = new System.Drawing.Size(84, 20);
            this.cbxAlarmType1.TabIndex = 52;
            // 
            // nudLowAlarm1
            // 
            this.nudLowAlarm1.Location = new System.Drawing.Point(79, 4);
            this.nudLowAlarm1.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.nudLowAlarm1.Minimum = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            this.nudLowAlarm1.Name = "nudLowAlarm1";
            this.nudLowAlarm1.Size = new System.Drawing.Size(40, 22);
            this.nudLowAlarm1.TabIndex = 49;
            this.nudLowAlarm1.Value = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            // 
            // nudHighAlarm1
            // 
            this.nudHighAlarm1.Location = new System.Drawing.Point(205, 4);
            this.nudHighAlarm1.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.nudHighAlarm1.Minimum = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            this.nudHighAlarm1.Name = "nudHighAlarm1";
            this.nudHighAlarm1.Size = new System.Drawing.Size(40, 22);
            this.nudHighAlarm1.TabIndex = 50;
            this.nudHighAlarm1.Value = new decimal(new int[] {
            10,
            0,
            0,
            0});
            // 
            // Label18
            // 
            this.Label18.AutoSize = true;
            this.Label18.ForeColor = System.Drawing.Color.Indigo;
            this.Label18.Location = new System.Drawing.Point(3, 6);
            this.Label18.Name = "Label18";
            this.Label18.Size = new System.Drawing.Size(71, 12);
            this.Label18.TabIndex = 55;
            this.Label18.Text = "LowAlarm :";
            // 
            // Label16
            // 
            this.Label16.AutoSize = true;
            this.Label16.ForeColor = System.Drawing.Color.Indigo;
            this.Label16.Location = new System.Drawing.Point(125, 6);
            this.Label16.Name = "Label16";
            this.Label16.Size = new System.Drawing.Size(74, 12);
            this.Label16.TabIndex = 56;
            this.Label16.Text = "HighAlarm :";
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.ForeColor = System.Drawing.Color.Indigo;
            this.Label9.Location = new System.Drawing.Point(251, 6);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(75, 12);
            this.Label9.TabIndex = 57;
            this.Label9.Text = "AlarmType :";
            // 
            // cbxAdvancedSetting1
            // 
            this.cbxAdvancedSetting1.AutoSize = true;
            this.cbxAdvancedSetting1.Location = new System.Drawing.Point(176, 55);
            this.cbxAdvancedSetting1.Name = "cbxAdvancedSetting1";
            this.cbxAdvancedSetting1.Size = new System.Drawing.Size(15, 14);
            this.cbxAdvancedSetting1.TabIndex = 69;
            this.cbxAdvancedSetting1.UseVisualStyleBackColor = true;
            this.cbxAdvancedSetting1.CheckedChanged += new System.EventHandler(this.cbxAdvancedSetting_CheckedChanged);
            // 
            // nudAverage1
            // 
            this.nudAverage1.Location = new System.Drawing.Point(562, 26);
            this.nudAverage1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudAverage1.Name = "nudAverage1";
            this.nudAverage1.Size = new System.Drawing.Size(50, 22);
            this.nudAverage1.TabIndex = 50;
            this.nudAverage1.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            // 
            // Label33
            // 
            this.Label33.AutoSize = true;
            this.Label33.ForeColor = System.Drawing.Color.Indigo;
            this.Label33.Location = new System.Drawing.Point(70, 54);
            this.Label33.Name = "Label33";
            this.Label33.Size = new System.Drawing.Size(105, 12);
            this.Label33.TabIndex = 68;
            this.Label33.Text = "Advanced setting:";
            // 
            // Label29
            // 
            this.Label29.AutoSize = true;
            this.Label29.ForeColor = System.Drawing.Color.Indigo;
            this.Label29.Location = new System.Drawing.Point(497, 28);
            this.Label29.Name = "Label29";
            this.Label29.Size = new System.Drawing.Size(59, 12);
            this.Label29.TabIndex = 49;
            this.Label29.Text = "Average :";
            // 
            // Label26
            // 
            this.Label26.AutoSize = true;
            this.Label26.ForeColor = System.Drawing.Color.Indigo;
            this.Label26.Location = new System.Drawing.Point(326, 28);
            this.Label26.Name = "Label26";
            this.Label26.Size = new System.Drawing.Size(109, 12);
            this.Label26.TabIndex = 54;
            this.Label26.Text = "SamplingAmount :";
            // 
            // Label27
            // 
            this.Label27.AutoSize = true;
            this.Label27.ForeColor = System.Drawing.Color.Indigo;
            this.Label27.Location = new System.Drawing.Point(148, 28);
            this.Label27.Name = "Label27";
            this.Label27.Size = new System.Drawing.Size(124, 12);
            this.Label27.TabIndex = 53;
            this.Label27.Text = "SamplingRate(KHz) :";
            // 
            // nudSamplingRate1
            // 
            this.nudSamplingRate1.Location = new System.Drawing.Point(278, 26);
            this.nudSamplingRate1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudSamplingRate1.Name = "nudSamplingRate1";
            this.nudSamplingRate1.Size = new System.Drawing.Size(42, 22);
            this.nudSamplingRate1.TabIndex = 51;
            this.nudSamplingRate1.Value = new decimal(new int[] {
            100,
            0,
            0,
            0});
            // 
            // nudSamplingAmount1
            // 
            this.nudSamplingAmount1.Location = new System.Drawing.Point(441, 26);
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
            this.nudSamplingAmount1.TabIndex = 48;
            this.nudSamplingAmount1.Value = new decimal(new int[] {
            200,
            0,
            0,
            0});
            // 
            // Label20
            // 
            this.Label20.AutoSize = true;
            this.Label20.ForeColor = System.Drawing.Color.Indigo;
            this.Label20.Location = new System.Drawing.Point(7, 83);
            this.Label20.Name = "Label20";
            this.Label20.Size = new System.Drawing.Size(75, 12);
            this.Label20.TabIndex = 40;
            this.Label20.Text = "JP1 Setting :";
            // 
            // cbxJP1Setting1
            // 
            this.cbxJP1Setting1.FormattingEnabled = true;
            this.cbxJP1Setting1.Items.AddRange(new object[] {
            "Single-End",
            "Differential"});
            this.cbxJP1Setting1.Location = new System.Drawing.Point(88, 80);
            this.cbxJP1Setting1.Name = "cbxJP1Setting1";
            this.cbxJP1Setting1.Size = new System.Drawing.Size(89, 20);
            this.cbxJP1Setting1.TabIndex = 41;
            this.cbxJP1Setting1.SelectedIndexChanged += new System.EventHandler(this.cbxJP1Setting1_SelectedIndexChanged);
            // 
            // Label21
            // 
            this.Label21.AutoSize = true;
            this.Label21.ForeColor = System.Drawing.Color.DarkGreen;
            this.Label21.Location = new System.Drawing.Point(473, 83);
            this.Label21.Name = "Label21";
            this.Label21.Size = new System.Drawing.Size(44, 12);
            this.Label21.TabIndex = 47;
            this.Label21.Text = "───";
            // 
            // Label22
            // 
            this.Label22.AutoSize = true;
            this.Label22.ForeColor = System.Drawing.Color.Blue;
            this.Label22.Location = new System.Drawing.Point(328, 83);
            this.Label22.Name = "Label22";
            this.Label22.Size = new System.Drawing.Size(44, 12);
            this.Label22.TabIndex = 46;
            this.Label22.Text = "───";
            // 
            // Label23
            // 
            this.Label23.AutoSize = true;
            this.Label23.ForeColor = System.Drawing.Color.Red;
            this.Label23.Location = new System.Drawing.Point(183, 83);
            this.Label23.Name = "Label23";
            this.Label23.Size = new System.Drawing.Size(44, 12);
            this.Label23.TabIndex = 45;
            this.Label23.Text = "───";
            // 
            // cbxGreenLine1
            // 
            this.cbxGreenLine1.FormattingEnabled = true;
            this.cbxGreenLine1.Location = new System.Drawing.Point(523, 80);
            this.cbxGreenLine1.Name = "cbxGreenLine1";
            this.cbxGreenLine1.Size = new System.Drawing.Size(89, 20);
            this.cbxGreenLine1.TabIndex = 44;
            // 
            // cbxBlueLine1
            // 
            this.cbxBlueLine1.FormattingEnabled = true;
            this.cbxBlueLine1.Location = new System.Drawing.Point(378, 80);
            this.cbxBlueLine1.Name = "cbxBlueLine1";
            this.cbxBlueLine1.Size = new System.Drawing.Size(89, 20);
            this.cbxBlueLine1.TabIndex = 43;
            // 
            // cbxRedLine1
            // 
            this.cbxRedLine1.FormattingEnabled = true;
            this.cbxRedLine1.Location = new System.Drawing.Point(233, 80);
            this.cbxRedLine1.Name = "cbxRedLine1";
            this.cbxRedLine1.Size = new System.Drawing.Size(89, 20);
            this.cbxRedLine1.TabIndex = 42;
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
            // lblVcenter1
            // 
            this.lblVcenter1.AutoSize = true;
            this.lblVcenter1.ForeColor = System.Drawing.Color.Indigo;
            this.lblVcenter1.Location = new System.Drawing.Point(20, 185);
            this.lblVcenter1.Name = "lblVcenter1";
            this.lblVcenter1.Size = new System.Drawing.Size(21, 12);
            this.lblVcenter1.TabIndex = 8;
            this.lblVcenter1.Text = "0V";
            // 
            // lblBoard1VDown
            // 
            this.lblBoard1VDown.AutoSize = true;
            this.lblBoard1VDown.ForeColor = System.Drawing.Color.Indigo;
            this.lblBoard1VDown.Location = new System.Drawing.Point(6, 277);
            this.lblBoard1VDown.Name = "lblBoard1VDown";
            this.lblBoard1VDown.Size = new System.Drawing.Size(48, 12);
            this.lblBoard1VDown.TabIndex = 7;
            this.lblBoard1VDown.Text = "EMPTY";
            // 
            // lblBoard1VUp
            // 
            this.lblBoard1VUp.AutoSize = true;
            this.lblBoard1VUp.ForeColor = System.Drawing.Color.Indigo;
            this.lblBoard1VUp.Location = new System.Drawing.Point(6, 106);
            this.lblBoard1VUp.Name = "lblBoard1VUp";
            this.lblBoard1VUp.Size = new System.Drawing.Size(48, 12);
            this.lblBoard1VUp.TabIndex = 6;
            this.lblBoard1VUp.Text = "EMPTY";
            // 
            // pbxShow1
            // 
            this.pbxShow1.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow1.Location = new System.Drawing.Point(72, 106);
            this.pbxShow1.Name = "pbxShow1";
            this.pbxShow1.Size = new System.Drawing.Size(540, 183);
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
            this.nudActiveBoard1.Location = new System.Drawing.Point(162, 1);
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
            this.cbxInputRange1.Size = new System.Drawing.Size(125, 20);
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
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.ControlDarkDark;
            this.ClientSize = new System.Drawing.Size(645, 638);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Controls.Add(this.lblTotalBoard);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.GroupBox0);
            this.Controls.Add(this.ckbBoardEnable1);
            this.Controls.Add(this.GroupBox1);
            this.Name = "Form1";
            this.Text = "PCI-180X MagicScan";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.Load += new System.EventHandler(this.Form1_Load);
            this.GroupBox0.ResumeLayout(false);
            this.GroupBox0.PerformLayout();
            this.plAdvancedSetting0.ResumeLayout(false);
            this.plAdvancedSetting0.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudLowAlarm0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudHighAlarm0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAverage0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard0)).EndInit();
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            this.plAdvancedSetting1.ResumeLayout(false);
            this.plAdvancedSetting1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudLowAlarm1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudHighAlarm1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAverage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingRate1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudSamplingAmount1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard1)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.Button btnActive;
        internal System.Windows.Forms.Label lblTotalBoard;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.GroupBox GroupBox0;
        internal System.Windows.Forms.TextBox txbConnectInfo;
        internal System.Windows.Forms.Panel plAdvancedSetting0;
        internal System.Windows.Forms.ComboBox cbxAlarmType0;
        internal System.Windows.Forms.NumericUpDown nudLowAlarm0;
        internal System.Windows.Forms.Label Label25;
        internal System.Windows.Forms.NumericUpDown nudHighAlarm0;
        internal System.Windows.Forms.Label Label24;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.NumericUpDown nudAverage0;
        internal System.Windows.Forms.CheckBox cbxAdvancedSetting0;
        internal System.Windows.Forms.Label Label28;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.Label Label34;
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
        internal System.Windows.Forms.Label lblBoard0VDown;
        internal System.Windows.Forms.Label lblBoard0VUp;
        internal System.Windows.Forms.PictureBox pbxShow0;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.NumericUpDown nudActiveBoard0;
        internal System.Windows.Forms.ComboBox cbxInputRange0;
        internal System.Windows.Forms.Label label2;
        internal System.Windows.Forms.ComboBox cbxCardType0;
        internal System.Windows.Forms.CheckBox ckbBoardEnable1;
        internal System.Windows.Forms.GroupBox GroupBox1;
        internal System.Windows.Forms.Panel plAdvancedSetting1;
        internal System.Windows.Forms.ComboBox cbxAlarmType1;
        internal System.Windows.Forms.NumericUpDown nudLowAlarm1;
        internal System.Windows.Forms.NumericUpDown nudHighAlarm1;
        internal System.Windows.Forms.Label Label18;
        internal System.Windows.Forms.Label Label16;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.CheckBox cbxAdvancedSetting1;
        internal System.Windows.Forms.NumericUpDown nudAverage1;
        internal System.Windows.Forms.Label Label33;
        internal System.Windows.Forms.Label Label29;
        internal System.Windows.Forms.Label Label26;
        internal System.Windows.Forms.Label Label27;
        internal System.Windows.Forms.NumericUpDown nudSamplingRate1;
        internal System.Windows.Forms.NumericUpDown nudSamplingAmount1;
        internal System.Windows.Forms.Label Label20;
        internal System.Windows.Forms.ComboBox cbxJP1Setting1;
        internal System.Windows.Forms.Label Label21;
        internal System.Windows.Forms.Label Label22;
        internal System.Windows.Forms.Label Label23;
        internal System.Windows.Forms.ComboBox cbxGreenLine1;
        internal System.Windows.Forms.ComboBox cbxBlueLine1;
        internal System.Windows.Forms.ComboBox cbxRedLine1;
        internal System.Windows.Forms.Label Label13;
        internal System.Windows.Forms.Label lblVcenter1;
        internal System.Windows.Forms.Label lblBoard1VDown;
        internal System.Windows.Forms.Label lblBoard1VUp;
        internal System.Windows.Forms.PictureBox pbxShow1;
        internal System.Windows.Forms.Label Label10;
        internal System.Windows.Forms.NumericUpDown nudActiveBoard1;
        internal System.Windows.Forms.ComboBox cbxInputRange1;
        internal System.Windows.Forms.Label Label11;
        internal System.Windows.Forms.ComboBox cbxCardType1;
    }
}
