namespace M_Function_2
{
    partial class Form1
    {
        /// <summary>
        /// 設計工具所需的變數。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// 清除任何使用中的資源。
        /// </summary>
        /// <param name="disposing">如果應該處置受控資源則為 true，否則為 false。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form 設計工具產生的程式碼

        /// <summary>
        /// 此為設計工具支援所需的方法 - 不要使用程式碼編輯器修改
        /// 這個方法的內容。
        /// </summary>
        private void InitializeComponent()
        {
            this.ckbBoardEnable1 = new System.Windows.Forms.CheckBox();
            this.btnExit = new System.Windows.Forms.Button();
            this.btnActive = new System.Windows.Forms.Button();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.cbxAdvancedSetting1 = new System.Windows.Forms.CheckBox();
            this.Label9 = new System.Windows.Forms.Label();
            this.plAdvancedSetting1 = new System.Windows.Forms.Panel();
            this.nudDaWave1 = new System.Windows.Forms.NumericUpDown();
            this.Label14 = new System.Windows.Forms.Label();
            this.nudDaNumber1 = new System.Windows.Forms.NumericUpDown();
            this.Label16 = new System.Windows.Forms.Label();
            this.Label18 = new System.Windows.Forms.Label();
            this.Label19 = new System.Windows.Forms.Label();
            this.Label20 = new System.Windows.Forms.Label();
            this.nudAdNumber1 = new System.Windows.Forms.NumericUpDown();
            this.nudAdClock1 = new System.Windows.Forms.NumericUpDown();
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
            this.lblTotalBoard = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.GroupBox0 = new System.Windows.Forms.GroupBox();
            this.cbxAdvancedSetting0 = new System.Windows.Forms.CheckBox();
            this.Label21 = new System.Windows.Forms.Label();
            this.plAdvancedSetting0 = new System.Windows.Forms.Panel();
            this.nudDaWave0 = new System.Windows.Forms.NumericUpDown();
            this.Label4 = new System.Windows.Forms.Label();
            this.nudDaNumber0 = new System.Windows.Forms.NumericUpDown();
            this.Label8 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label17 = new System.Windows.Forms.Label();
            this.Label15 = new System.Windows.Forms.Label();
            this.txbConnectInfo = new System.Windows.Forms.TextBox();
            this.nudAdNumber0 = new System.Windows.Forms.NumericUpDown();
            this.nudAdClock0 = new System.Windows.Forms.NumericUpDown();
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
            this.GroupBox1.SuspendLayout();
            this.plAdvancedSetting1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudDaWave1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudDaNumber1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAdNumber1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAdClock1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard1)).BeginInit();
            this.GroupBox0.SuspendLayout();
            this.plAdvancedSetting0.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudDaWave0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudDaNumber0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAdNumber0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAdClock0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard0)).BeginInit();
            this.SuspendLayout();
            // 
            // ckbBoardEnable1
            // 
            this.ckbBoardEnable1.AutoSize = true;
            this.ckbBoardEnable1.Location = new System.Drawing.Point(66, 300);
            this.ckbBoardEnable1.Name = "ckbBoardEnable1";
            this.ckbBoardEnable1.Size = new System.Drawing.Size(15, 14);
            this.ckbBoardEnable1.TabIndex = 43;
            this.ckbBoardEnable1.UseVisualStyleBackColor = true;
            this.ckbBoardEnable1.CheckedChanged += new System.EventHandler(this.ckbBoardEnable1_CheckedChanged);
            // 
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(545, 5);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(75, 23);
            this.btnExit.TabIndex = 49;
            this.btnExit.Text = "Exit";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnActive
            // 
            this.btnActive.Location = new System.Drawing.Point(464, 5);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(75, 23);
            this.btnActive.TabIndex = 48;
            this.btnActive.Text = "Active";
            this.btnActive.UseVisualStyleBackColor = true;
            this.btnActive.Click += new System.EventHandler(this.btnActive_Click);
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.cbxAdvancedSetting1);
            this.GroupBox1.Controls.Add(this.Label9);
            this.GroupBox1.Controls.Add(this.plAdvancedSetting1);
            this.GroupBox1.Controls.Add(this.Label18);
            this.GroupBox1.Controls.Add(this.Label19);
            this.GroupBox1.Controls.Add(this.Label20);
            this.GroupBox1.Controls.Add(this.nudAdNumber1);
            this.GroupBox1.Controls.Add(this.nudAdClock1);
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
            this.GroupBox1.Location = new System.Drawing.Point(12, 300);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(624, 260);
            this.GroupBox1.TabIndex = 47;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Enable";
            // 
            // cbxAdvancedSetting1
            // 
            this.cbxAdvancedSetting1.AutoSize = true;
            this.cbxAdvancedSetting1.Location = new System.Drawing.Point(328, 58);
            this.cbxAdvancedSetting1.Name = "cbxAdvancedSetting1";
            this.cbxAdvancedSetting1.Size = new System.Drawing.Size(15, 14);
            this.cbxAdvancedSetting1.TabIndex = 66;
            this.cbxAdvancedSetting1.UseVisualStyleBackColor = true;
            this.cbxAdvancedSetting1.CheckedChanged += new System.EventHandler(this.cbxAdvancedSetting_CheckedChanged);
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.ForeColor = System.Drawing.Color.Indigo;
            this.Label9.Location = new System.Drawing.Point(222, 57);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(105, 12);
            this.Label9.TabIndex = 65;
            this.Label9.Text = "Advanced setting:";
            // 
            // plAdvancedSetting1
            // 
            this.plAdvancedSetting1.Controls.Add(this.nudDaWave1);
            this.plAdvancedSetting1.Controls.Add(this.Label14);
            this.plAdvancedSetting1.Controls.Add(this.nudDaNumber1);
            this.plAdvancedSetting1.Controls.Add(this.Label16);
            this.plAdvancedSetting1.Location = new System.Drawing.Point(349, 52);
            this.plAdvancedSetting1.Name = "plAdvancedSetting1";
            this.plAdvancedSetting1.Size = new System.Drawing.Size(264, 28);
            this.plAdvancedSetting1.TabIndex = 64;
            this.plAdvancedSetting1.Visible = false;
            // 
            // nudDaWave1
            // 
            this.nudDaWave1.Location = new System.Drawing.Point(213, 3);
            this.nudDaWave1.Maximum = new decimal(new int[] {
            1000,
            0,
            0,
            0});
            this.nudDaWave1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudDaWave1.Name = "nudDaWave1";
            this.nudDaWave1.Size = new System.Drawing.Size(46, 22);
            this.nudDaWave1.TabIndex = 14;
            this.nudDaWave1.Value = new decimal(new int[] {
            15,
            0,
            0,
            0});
            // 
            // Label14
            // 
            this.Label14.AutoSize = true;
            this.Label14.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label14.ForeColor = System.Drawing.Color.Indigo;
            this.Label14.Location = new System.Drawing.Point(3, 5);
            this.Label14.Name = "Label14";
            this.Label14.Size = new System.Drawing.Size(58, 12);
            this.Label14.TabIndex = 55;
            this.Label14.Text = "Element :";
            // 
            // nudDaNumber1
            // 
            this.nudDaNumber1.Enabled = false;
            this.nudDaNumber1.Location = new System.Drawing.Point(67, 3);
            this.nudDaNumber1.Maximum = new decimal(new int[] {
            65535,
            0,
            0,
            0});
            this.nudDaNumber1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudDaNumber1.Name = "nudDaNumber1";
            this.nudDaNumber1.ReadOnly = true;
            this.nudDaNumber1.Size = new System.Drawing.Size(63, 22);
            this.nudDaNumber1.TabIndex = 13;
            this.nudDaNumber1.Value = new decimal(new int[] {
            320,
            0,
            0,
            0});
            // 
            // Label16
            // 
            this.Label16.AutoSize = true;
            this.Label16.ForeColor = System.Drawing.Color.Indigo;
            this.Label16.Location = new System.Drawing.Point(136, 5);
            this.Label16.Name = "Label16";
            this.Label16.Size = new System.Drawing.Size(69, 12);
            this.Label16.TabIndex = 54;
            this.Label16.Text = "Out Waves:";
            // 
            // Label18
            // 
            this.Label18.AutoSize = true;
            this.Label18.ForeColor = System.Drawing.Color.Indigo;
            this.Label18.Location = new System.Drawing.Point(439, 28);
            this.Label18.Name = "Label18";
            this.Label18.Size = new System.Drawing.Size(113, 12);
            this.Label18.TabIndex = 63;
            this.Label18.Text = "Sampling Amount :";
            // 
            // Label19
            // 
            this.Label19.AutoSize = true;
            this.Label19.ForeColor = System.Drawing.Color.Indigo;
            this.Label19.Location = new System.Drawing.Point(404, 28);
            this.Label19.Name = "Label19";
            this.Label19.Size = new System.Drawing.Size(29, 12);
            this.Label19.TabIndex = 62;
            this.Label19.Text = "KHz";
            // 
            // Label20
            // 
            this.Label20.AutoSize = true;
            this.Label20.ForeColor = System.Drawing.Color.Indigo;
            this.Label20.Location = new System.Drawing.Point(246, 28);
            this.Label20.Name = "Label20";
            this.Label20.Size = new System.Drawing.Size(94, 12);
            this.Label20.TabIndex = 61;
            this.Label20.Text = "Sampling Rate :";
            // 
            // nudAdNumber1
            // 
            this.nudAdNumber1.Location = new System.Drawing.Point(558, 26);
            this.nudAdNumber1.Maximum = new decimal(new int[] {
            10000,
            0,
            0,
            0});
            this.nudAdNumber1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudAdNumber1.Name = "nudAdNumber1";
            this.nudAdNumber1.Size = new System.Drawing.Size(50, 22);
            this.nudAdNumber1.TabIndex = 60;
            this.nudAdNumber1.Value = new decimal(new int[] {
            510,
            0,
            0,
            0});
            // 
            // nudAdClock1
            // 
            this.nudAdClock1.Location = new System.Drawing.Point(346, 26);
            this.nudAdClock1.Maximum = new decimal(new int[] {
            330,
            0,
            0,
            0});
            this.nudAdClock1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudAdClock1.Name = "nudAdClock1";
            this.nudAdClock1.Size = new System.Drawing.Size(52, 22);
            this.nudAdClock1.TabIndex = 59;
            this.nudAdClock1.Value = new decimal(new int[] {
            75,
            0,
            0,
            0});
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
            this.lblVcenter1.Location = new System.Drawing.Point(27, 162);
            this.lblVcenter1.Name = "lblVcenter1";
            this.lblVcenter1.Size = new System.Drawing.Size(21, 12);
            this.lblVcenter1.TabIndex = 8;
            this.lblVcenter1.Text = "0V";
            // 
            // lblBoard1VDown
            // 
            this.lblBoard1VDown.AutoSize = true;
            this.lblBoard1VDown.ForeColor = System.Drawing.Color.Indigo;
            this.lblBoard1VDown.Location = new System.Drawing.Point(6, 242);
            this.lblBoard1VDown.Name = "lblBoard1VDown";
            this.lblBoard1VDown.Size = new System.Drawing.Size(48, 12);
            this.lblBoard1VDown.TabIndex = 7;
            this.lblBoard1VDown.Text = "EMPTY";
            // 
            // lblBoard1VUp
            // 
            this.lblBoard1VUp.AutoSize = true;
            this.lblBoard1VUp.ForeColor = System.Drawing.Color.Indigo;
            this.lblBoard1VUp.Location = new System.Drawing.Point(6, 84);
            this.lblBoard1VUp.Name = "lblBoard1VUp";
            this.lblBoard1VUp.Size = new System.Drawing.Size(48, 12);
            this.lblBoard1VUp.TabIndex = 6;
            this.lblBoard1VUp.Text = "EMPTY";
            // 
            // pbxShow1
            // 
            this.pbxShow1.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow1.Location = new System.Drawing.Point(72, 84);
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
            this.lblTotalBoard.TabIndex = 45;
            this.lblTotalBoard.Text = "EMPTY";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(12, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(64, 12);
            this.Label1.TabIndex = 44;
            this.Label1.Text = "TotalBoard :";
            // 
            // GroupBox0
            // 
            this.GroupBox0.Controls.Add(this.cbxAdvancedSetting0);
            this.GroupBox0.Controls.Add(this.Label21);
            this.GroupBox0.Controls.Add(this.plAdvancedSetting0);
            this.GroupBox0.Controls.Add(this.Label5);
            this.GroupBox0.Controls.Add(this.Label17);
            this.GroupBox0.Controls.Add(this.Label15);
            this.GroupBox0.Controls.Add(this.txbConnectInfo);
            this.GroupBox0.Controls.Add(this.nudAdNumber0);
            this.GroupBox0.Controls.Add(this.nudAdClock0);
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
            this.GroupBox0.Size = new System.Drawing.Size(624, 260);
            this.GroupBox0.TabIndex = 46;
            this.GroupBox0.TabStop = false;
            // 
            // cbxAdvancedSetting0
            // 
            this.cbxAdvancedSetting0.AutoSize = true;
            this.cbxAdvancedSetting0.Location = new System.Drawing.Point(328, 58);
            this.cbxAdvancedSetting0.Name = "cbxAdvancedSetting0";
            this.cbxAdvancedSetting0.Size = new System.Drawing.Size(15, 14);
            this.cbxAdvancedSetting0.TabIndex = 58;
            this.cbxAdvancedSetting0.UseVisualStyleBackColor = true;
            this.cbxAdvancedSetting0.CheckedChanged += new System.EventHandler(this.cbxAdvancedSetting_CheckedChanged);
            // 
            // Label21
            // 
            this.Label21.AutoSize = true;
            this.Label21.Location = new System.Drawing.Point(222, 57);
            this.Label21.Name = "Label21";
            this.Label21.Size = new System.Drawing.Size(105, 12);
            this.Label21.TabIndex = 57;
            this.Label21.Text = "Advanced setting:";
            // 
            // plAdvancedSetting0
            // 
            this.plAdvancedSetting0.Controls.Add(this.nudDaWave0);
            this.plAdvancedSetting0.Controls.Add(this.Label4);
            this.plAdvancedSetting0.Controls.Add(this.nudDaNumber0);
            this.plAdvancedSetting0.Controls.Add(this.Label8);
            this.plAdvancedSetting0.Location = new System.Drawing.Point(349, 52);
            this.plAdvancedSetting0.Name = "plAdvancedSetting0";
            this.plAdvancedSetting0.Size = new System.Drawing.Size(264, 28);
            this.plAdvancedSetting0.TabIndex = 56;
            this.plAdvancedSetting0.Visible = false;
            // 
            // nudDaWave0
            // 
            this.nudDaWave0.Location = new System.Drawing.Point(213, 3);
            this.nudDaWave0.Maximum = new decimal(new int[] {
            1000,
            0,
            0,
            0});
            this.nudDaWave0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudDaWave0.Name = "nudDaWave0";
            this.nudDaWave0.Size = new System.Drawing.Size(46, 22);
            this.nudDaWave0.TabIndex = 14;
            this.nudDaWave0.Value = new decimal(new int[] {
            15,
            0,
            0,
            0});
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label4.Location = new System.Drawing.Point(3, 5);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(58, 12);
            this.Label4.TabIndex = 55;
            this.Label4.Text = "Element :";
            // 
            // nudDaNumber0
            // 
            this.nudDaNumber0.Enabled = false;
            this.nudDaNumber0.Location = new System.Drawing.Point(67, 3);
            this.nudDaNumber0.Maximum = new decimal(new int[] {
            65535,
            0,
            0,
            0});
            this.nudDaNumber0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudDaNumber0.Name = "nudDaNumber0";
            this.nudDaNumber0.ReadOnly = true;
            this.nudDaNumber0.Size = new System.Drawing.Size(63, 22);
            this.nudDaNumber0.TabIndex = 13;
            this.nudDaNumber0.Value = new decimal(new int[] {
            320,
            0,
            0,
            0});
            // 
            // Label8
            // 
            this.Label8.AutoSize = true;
            this.Label8.Location = new System.Drawing.Point(136, 5);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(69, 12);
            this.Label8.TabIndex = 54;
            this.Label8.Text = "Out Waves:";
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.Location = new System.Drawing.Point(439, 28);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(113, 12);
            this.Label5.TabIndex = 53;
            this.Label5.Text = "Sampling Amount :";
            // 
            // Label17
            // 
            this.Label17.AutoSize = true;
            this.Label17.Location = new System.Drawing.Point(404, 28);
            this.Label17.Name = "Label17";
            this.Label17.Size = new System.Drawing.Size(29, 12);
            this.Label17.TabIndex = 52;
            this.Label17.Text = "KHz";
            // 
            // Label15
            // 
            this.Label15.AutoSize = true;
            this.Label15.Location = new System.Drawing.Point(246, 28);
            this.Label15.Name = "Label15";
            this.Label15.Size = new System.Drawing.Size(94, 12);
            this.Label15.TabIndex = 51;
            this.Label15.Text = "Sampling Rate :";
            // 
            // txbConnectInfo
            // 
            this.txbConnectInfo.Location = new System.Drawing.Point(72, 86);
            this.txbConnectInfo.Multiline = true;
            this.txbConnectInfo.Name = "txbConnectInfo";
            this.txbConnectInfo.Size = new System.Drawing.Size(536, 170);
            this.txbConnectInfo.TabIndex = 43;
            this.txbConnectInfo.Text = "1.Please connect  \r\nAnalog input 0 of con3 with Analog output 0 of con3\r\nAnalog g" +
                "round of con3 with analog ground\r\n\r\n2.Click Active \r\n\r\n";
            // 
            // nudAdNumber0
            // 
            this.nudAdNumber0.Location = new System.Drawing.Point(558, 26);
            this.nudAdNumber0.Maximum = new decimal(new int[] {
            10000,
            0,
            0,
            0});
            this.nudAdNumber0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudAdNumber0.Name = "nudAdNumber0";
            this.nudAdNumber0.Size = new System.Drawing.Size(50, 22);
            this.nudAdNumber0.TabIndex = 17;
            this.nudAdNumber0.Value = new decimal(new int[] {
            510,
            0,
            0,
            0});
            // 
            // nudAdClock0
            // 
            this.nudAdClock0.Location = new System.Drawing.Point(346, 26);
            this.nudAdClock0.Maximum = new decimal(new int[] {
            330,
            0,
            0,
            0});
            this.nudAdClock0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudAdClock0.Name = "nudAdClock0";
            this.nudAdClock0.Size = new System.Drawing.Size(52, 22);
            this.nudAdClock0.TabIndex = 16;
            this.nudAdClock0.Value = new decimal(new int[] {
            75,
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
            this.lblVcenter0.Location = new System.Drawing.Point(27, 164);
            this.lblVcenter0.Name = "lblVcenter0";
            this.lblVcenter0.Size = new System.Drawing.Size(21, 12);
            this.lblVcenter0.TabIndex = 8;
            this.lblVcenter0.Text = "0V";
            // 
            // lblBoard0VDown
            // 
            this.lblBoard0VDown.AutoSize = true;
            this.lblBoard0VDown.Location = new System.Drawing.Point(6, 244);
            this.lblBoard0VDown.Name = "lblBoard0VDown";
            this.lblBoard0VDown.Size = new System.Drawing.Size(48, 12);
            this.lblBoard0VDown.TabIndex = 7;
            this.lblBoard0VDown.Text = "EMPTY";
            // 
            // lblBoard0VUp
            // 
            this.lblBoard0VUp.AutoSize = true;
            this.lblBoard0VUp.Location = new System.Drawing.Point(6, 86);
            this.lblBoard0VUp.Name = "lblBoard0VUp";
            this.lblBoard0VUp.Size = new System.Drawing.Size(48, 12);
            this.lblBoard0VUp.TabIndex = 6;
            this.lblBoard0VUp.Text = "EMPTY";
            // 
            // pbxShow0
            // 
            this.pbxShow0.BackColor = System.Drawing.SystemColors.ButtonHighlight;
            this.pbxShow0.Location = new System.Drawing.Point(72, 86);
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
            this.ClientSize = new System.Drawing.Size(648, 571);
            this.Controls.Add(this.ckbBoardEnable1);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Controls.Add(this.GroupBox1);
            this.Controls.Add(this.lblTotalBoard);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.GroupBox0);
            this.Name = "Form1";
            this.Text = "PCI-180X M_Function_2";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.Load += new System.EventHandler(this.Form1_Load);
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            this.plAdvancedSetting1.ResumeLayout(false);
            this.plAdvancedSetting1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudDaWave1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudDaNumber1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAdNumber1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAdClock1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard1)).EndInit();
            this.GroupBox0.ResumeLayout(false);
            this.GroupBox0.PerformLayout();
            this.plAdvancedSetting0.ResumeLayout(false);
            this.plAdvancedSetting0.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudDaWave0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudDaNumber0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAdNumber0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudAdClock0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbxShow0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nudActiveBoard0)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        internal System.Windows.Forms.CheckBox ckbBoardEnable1;
        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.Button btnActive;
        internal System.Windows.Forms.GroupBox GroupBox1;
        internal System.Windows.Forms.CheckBox cbxAdvancedSetting1;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.Panel plAdvancedSetting1;
        internal System.Windows.Forms.NumericUpDown nudDaWave1;
        internal System.Windows.Forms.Label Label14;
        internal System.Windows.Forms.NumericUpDown nudDaNumber1;
        internal System.Windows.Forms.Label Label16;
        internal System.Windows.Forms.Label Label18;
        internal System.Windows.Forms.Label Label19;
        internal System.Windows.Forms.Label Label20;
        internal System.Windows.Forms.NumericUpDown nudAdNumber1;
        internal System.Windows.Forms.NumericUpDown nudAdClock1;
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
        internal System.Windows.Forms.Label lblTotalBoard;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.GroupBox GroupBox0;
        internal System.Windows.Forms.CheckBox cbxAdvancedSetting0;
        internal System.Windows.Forms.Label Label21;
        internal System.Windows.Forms.Panel plAdvancedSetting0;
        internal System.Windows.Forms.NumericUpDown nudDaWave0;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.NumericUpDown nudDaNumber0;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.Label Label17;
        internal System.Windows.Forms.Label Label15;
        internal System.Windows.Forms.TextBox txbConnectInfo;
        internal System.Windows.Forms.NumericUpDown nudAdNumber0;
        internal System.Windows.Forms.NumericUpDown nudAdClock0;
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
    }
}
