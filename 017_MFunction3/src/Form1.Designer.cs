using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Text;
using System.Windows.Forms;
using System.Data;
namespace M_Function_3
{
    public partial class Form1 : Form
    {
        private System.ComponentModel.IContainer components = null;

        //Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.btnExit = new System.Windows.Forms.Button();
            this.btnActive = new System.Windows.Forms.Button();
            this.lblTotalBoard = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.GroupBox0 = new System.Windows.Forms.GroupBox();
            this.plAdvancedSetting0 = new System.Windows.Forms.Panel();
            this.Label4 = new System.Windows.Forms.Label();
            this.nudDaAmplitude0 = new System.Windows.Forms.NumericUpDown();
            this.nudDaWave0 = new System.Windows.Forms.NumericUpDown();
            this.nudLowAlarm0 = new System.Windows.Forms.NumericUpDown();
            this.nudHighAlarm0 = new System.Windows.Forms.NumericUpDown();
            this.Label8 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label24 = new System.Windows.Forms.Label();
            this.cbxAdvancedSetting0 = new System.Windows.Forms.CheckBox();
            this.Label25 = new System.Windows.Forms.Label();
            this.Label26 = new System.Windows.Forms.Label();
            this.Label27 = new System.Windows.Forms.Label();
            this.Label28 = new System.Windows.Forms.Label();
            this.nudAdNumber0 = new System.Windows.Forms.NumericUpDown();
            this.Label15 = new System.Windows.Forms.Label();
            this.cbxGreenLine0 = new System.Windows.Forms.ComboBox();
            this.nudAdClock0 = new System.Windows.Forms.NumericUpDown();
            this.cbxRedLine0 = new System.Windows.Forms.ComboBox();
            this.nudDaFrequency0 = new System.Windows.Forms.NumericUpDown();
            this.cbxBlueLine0 = new System.Windows.Forms.ComboBox();
            this.Label19 = new System.Windows.Forms.Label();
            this.Label29 = new System.Windows.Forms.Label();
            this.Label14 = new System.Windows.Forms.Label();
            this.txbConnectInfo = new System.Windows.Forms.TextBox();
            this.Label17 = new System.Windows.Forms.Label();
            this.Label12 = new System.Windows.Forms.Label();
            this.cbxJP1Setting0 = new System.Windows.Forms.ComboBox();
            this.Label6 = new System.Windows.Forms.Label();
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
            this.Label9 = new System.Windows.Forms.Label();
            this.nudDaAmplitude1 = new System.Windows.Forms.NumericUpDown();
            this.nudDaWave1 = new System.Windows.Forms.NumericUpDown();
            this.nudLowAlarm1 = new System.Windows.Forms.NumericUpDown();
            this.nudHighAlarm1 = new System.Windows.Forms.NumericUpDown();
            this.Label16 = new System.Windows.Forms.Label();
            this.Label18 = new System.Windows.Forms.Label();
            this.Label30 = new System.Windows.Forms.Label();
            this.cbxAdvancedSetting1 = new System.Windows.Forms.CheckBox();
            this.Label31 = new System.Windows.Forms.Label();
            this.Label32 = new System.Windows.Forms.Label();
            this.Label33 = new System.Windows.Forms.Label();
            this.Label34 = new System.Windows.Forms.Label();
            this.nudAdNumber1 = new System.Windows.Forms.NumericUpDown();
            this.nudAdClock1 = new System.Windows.Forms.NumericUpDown();
            this.nudDaFrequency1 = new System.Windows.Forms.NumericUpDown();
            this.Label35 = new System.Windows.Forms.Label();
            this.Label20 = new System.Windows.Forms.Label();
            this.cbxJP1Setting1 = new System.Windows.Forms.ComboBox();
            this.Label21 = new System.Windows.Forms.Label();
            this.Label22 = new System.Windows.Forms.Label();
            this.Label23 = new System.Windows.Forms.Label();
            this.cbxGreenLine1 = new System.Windows.Forms.ComboBox();
            this.cbxBlueLine1 = new System.Windows.Forms.ComboBox();
            this.cbxRedLine1 = new System.Windows.Forms.ComboBox();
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
            this.GroupBox0.SuspendLayout();
            this.plAdvancedSetting0.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)this.nudDaAmplitude0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudDaWave0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudLowAlarm0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudHighAlarm0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudAdNumber0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudAdClock0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudDaFrequency0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pbxShow0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudActiveBoard0).BeginInit();
            this.GroupBox1.SuspendLayout();
            this.plAdvancedSetting1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)this.nudDaAmplitude1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudDaWave1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudLowAlarm1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudHighAlarm1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudAdNumber1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudAdClock1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudDaFrequency1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pbxShow1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.nudActiveBoard1).BeginInit();
            this.SuspendLayout();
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
            this.GroupBox0.Controls.Add(this.plAdvancedSetting0);
            this.GroupBox0.Controls.Add(this.cbxAdvancedSetting0);
            this.GroupBox0.Controls.Add(this.Label25);
            this.GroupBox0.Controls.Add(this.Label26);
            this.GroupBox0.Controls.Add(this.Label27);
            this.GroupBox0.Controls.Add(this.Label28);
            this.GroupBox0.Controls.Add(this.nudAdNumber0);
            this.GroupBox0.Controls.Add(this.Label15);
            this.GroupBox0.Controls.Add(this.cbxGreenLine0);
            this.GroupBox0.Controls.Add(this.nudAdClock0);
            this.GroupBox0.Controls.Add(this.cbxRedLine0);
            this.GroupBox0.Controls.Add(this.nudDaFrequency0);
            this.GroupBox0.Controls.Add(this.cbxBlueLine0);
            this.GroupBox0.Controls.Add(this.Label19);
            this.GroupBox0.Controls.Add(this.Label29);
            this.GroupBox0.Controls.Add(this.Label14);
            this.GroupBox0.Controls.Add(this.txbConnectInfo);
            this.GroupBox0.Controls.Add(this.Label17);
            this.GroupBox0.Controls.Add(this.Label12);
            this.GroupBox0.Controls.Add(this.cbxJP1Setting0);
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
            this.GroupBox0.Size = new System.Drawing.Size(624, 295);
            this.GroupBox0.TabIndex = 46;
            this.GroupBox0.TabStop = false;
            // 
            // plAdvancedSetting0
            // 
            this.plAdvancedSetting0.Controls.Add(this.Label4);
            this.plAdvancedSetting0.Controls.Add(this.nudDaAmplitude0);
            this.plAdvancedSetting0.Controls.Add(this.nudDaWave0);
            this.plAdvancedSetting0.Controls.Add(this.nudLowAlarm0);
            this.plAdvancedSetting0.Controls.Add(this.nudHighAlarm0);
            this.plAdvancedSetting0.Controls.Add(this.Label8);
            this.plAdvancedSetting0.Controls.Add(this.Label5);
            this.plAdvancedSetting0.Controls.Add(this.Label24);
            this.plAdvancedSetting0.Location = new System.Drawing.Point(133, 50);
            this.plAdvancedSetting0.Name = "plAdvancedSetting0";
            this.plAdvancedSetting0.Size = new System.Drawing.Size(486, 27);
            this.plAdvancedSetting0.TabIndex = 58;
            this.plAdvancedSetting0.Visible = false;
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Location = new System.Drawing.Point(367, 5);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(70, 12);
            this.Label4.TabIndex = 51;
            this.Label4.Text = "HighAlarm:";
            // 
            // nudDaAmplitude0
            // 
            this.nudDaAmplitude0.Location = new System.Drawing.Point(192, 3);
            this.nudDaAmplitude0.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.nudDaAmplitude0.Minimum = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            this.nudDaAmplitude0.Name = "nudDaAmplitude0";
            this.nudDaAmplitude0.Size = new System.Drawing.Size(50, 22);
            this.nudDaAmplitude0.TabIndex = 15;
            this.nudDaAmplitude0.Value = new decimal(new int[] {
            5,
            0,
            0,
            0});
            // 
            // nudDaWave0
            // 
            this.nudDaWave0.Location = new System.Drawing.Point(71, 3);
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
            20,
            0,
            0,
            0});
            // 
            // nudLowAlarm0
            // 
            this.nudLowAlarm0.Location = new System.Drawing.Point(321, 3);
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
            // nudHighAlarm0
            // 
            this.nudHighAlarm0.Location = new System.Drawing.Point(439, 2);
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
            // Label8
            // 
            this.Label8.AutoSize = true;
            this.Label8.Location = new System.Drawing.Point(0, 5);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(69, 12);
            this.Label8.TabIndex = 46;
            this.Label8.Text = "Out Waves:";
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.Location = new System.Drawing.Point(123, 5);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(67, 12);
            this.Label5.TabIndex = 47;
            this.Label5.Text = "Amplitude:";
            // 
            // Label24
            // 
            this.Label24.AutoSize = true;
            this.Label24.Location = new System.Drawing.Point(248, 5);
            this.Label24.Name = "Label24";
            this.Label24.Size = new System.Drawing.Size(71, 12);
            this.Label24.TabIndex = 45;
            this.Label24.Text = " LowAlarm:";
            // 
            // cbxAdvancedSetting0
            // 
            this.cbxAdvancedSetting0.AutoSize = true;
            this.cbxAdvancedSetting0.Location = new System.Drawing.Point(116, 55);
            this.cbxAdvancedSetting0.Name = "cbxAdvancedSetting0";
            this.cbxAdvancedSetting0.Size = new System.Drawing.Size(15, 14);
            this.cbxAdvancedSetting0.TabIndex = 63;
            this.cbxAdvancedSetting0.UseVisualStyleBackColor = true;
            this.cbxAdvancedSetting0.CheckedChanged += new System.EventHandler(this.cbxAdvancedSetting_CheckedChanged);
            // 
            // Label25
            // 
            this.Label25.AutoSize = true;
            this.Label25.Location = new System.Drawing.Point(10, 54);
            this.Label25.Name = "Label25";
            this.Label25.Size = new System.Drawing.Size(105, 12);
            this.Label25.TabIndex = 62;
            this.Label25.Text = "Advanced setting:";
            // 
            // Label26
            // 
            this.Label26.AutoSize = true;
            this.Label26.Location = new System.Drawing.Point(443, 28);
            this.Label26.Name = "Label26";
            this.Label26.Size = new System.Drawing.Size(113, 12);
            this.Label26.TabIndex = 61;
            this.Label26.Text = "Sampling Amount :";
            // 
            // Label27
            // 
            this.Label27.AutoSize = true;
            this.Label27.Location = new System.Drawing.Point(399, 28);
            this.Label27.Name = "Label27";
            this.Label27.Size = new System.Drawing.Size(29, 12);
            this.Label27.TabIndex = 60;
            this.Label27.Text = "KHz";
            // 
            // Label28
            // 
            this.Label28.AutoSize = true;
            this.Label28.Location = new System.Drawing.Point(248, 28);
            this.Label28.Name = "Label28";
            this.Label28.Size = new System.Drawing.Size(94, 12);
            this.Label28.TabIndex = 59;
            this.Label28.Text = "Sampling Rate :";
            // 
            // nudAdNumber0
            // 
            this.nudAdNumber0.Location = new System.Drawing.Point(562, 26);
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
            this.nudAdNumber0.TabIndex = 57;
            this.nudAdNumber0.Value = new decimal(new int[] {
            200,
            0,
            0,
            0});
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
            // cbxGreenLine0
            // 
            this.cbxGreenLine0.FormattingEnabled = true;
            this.cbxGreenLine0.Location = new System.Drawing.Point(523, 80);
            this.cbxGreenLine0.Name = "cbxGreenLine0";
            this.cbxGreenLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxGreenLine0.TabIndex = 36;
            // 
            // nudAdClock0
            // 
            this.nudAdClock0.Location = new System.Drawing.Point(348, 26);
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
            this.nudAdClock0.Size = new System.Drawing.Size(45, 22);
            this.nudAdClock0.TabIndex = 56;
            this.nudAdClock0.Value = new decimal(new int[] {
            100,
            0,
            0,
            0});
            // 
            // cbxRedLine0
            // 
            this.cbxRedLine0.FormattingEnabled = true;
            this.cbxRedLine0.Location = new System.Drawing.Point(233, 80);
            this.cbxRedLine0.Name = "cbxRedLine0";
            this.cbxRedLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxRedLine0.TabIndex = 34;
            // 
            // nudDaFrequency0
            // 
            this.nudDaFrequency0.Location = new System.Drawing.Point(162, 26);
            this.nudDaFrequency0.Maximum = new decimal(new int[] {
            65535,
            0,
            0,
            0});
            this.nudDaFrequency0.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudDaFrequency0.Name = "nudDaFrequency0";
            this.nudDaFrequency0.Size = new System.Drawing.Size(45, 22);
            this.nudDaFrequency0.TabIndex = 55;
            this.nudDaFrequency0.Value = new decimal(new int[] {
            180,
            0,
            0,
            0});
            // 
            // cbxBlueLine0
            // 
            this.cbxBlueLine0.FormattingEnabled = true;
            this.cbxBlueLine0.Location = new System.Drawing.Point(378, 80);
            this.cbxBlueLine0.Name = "cbxBlueLine0";
            this.cbxBlueLine0.Size = new System.Drawing.Size(89, 20);
            this.cbxBlueLine0.TabIndex = 35;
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
            // Label29
            // 
            this.Label29.AutoSize = true;
            this.Label29.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label29.Location = new System.Drawing.Point(77, 28);
            this.Label29.Name = "Label29";
            this.Label29.Size = new System.Drawing.Size(58, 12);
            this.Label29.TabIndex = 54;
            this.Label29.Text = "Element :";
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
            // txbConnectInfo
            // 
            this.txbConnectInfo.Location = new System.Drawing.Point(72, 106);
            this.txbConnectInfo.Multiline = true;
            this.txbConnectInfo.Name = "txbConnectInfo";
            this.txbConnectInfo.Size = new System.Drawing.Size(540, 182);
            this.txbConnectInfo.TabIndex = 40;
            this.txbConnectInfo.Text = resources.GetString("txbConnectInfo.Text");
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
            // Label12
            // 
            this.Label12.AutoSize = true;
            this.Label12.Location = new System.Drawing.Point(73, 3);
            this.Label12.Name = "Label12";
            this.Label12.Size = new System.Drawing.Size(83, 12);
            this.Label12.TabIndex = 9;
            this.Label12.Text = "ActiveBoard :";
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
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.Location = new System.Drawing.Point(27, 191);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(21, 12);
            this.Label6.TabIndex = 8;
            this.Label6.Text = "0V";
            // 
            // lblBoard0VDown
            // 
            this.lblBoard0VDown.AutoSize = true;
            this.lblBoard0VDown.Location = new System.Drawing.Point(6, 276);
            this.lblBoard0VDown.Name = "lblBoard0VDown";
            this.lblBoard0VDown.Size = new System.Drawing.Size(48, 12);
            this.lblBoard0VDown.TabIndex = 7;
            this.lblBoard0VDown.Text = "EMPTY";
            // 
            // lblBoard0VUp
            // 
            this.lblBoard0VUp.AutoSize = true;
            this.lblBoard0VUp.Location = new System.Drawing.Point(6, 106);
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
            this.ckbBoardEnable1.TabIndex = 43;
            this.ckbBoardEnable1.UseVisualStyleBackColor = true;
            this.ckbBoardEnable1.CheckedChanged += new System.EventHandler(this.ckbBoardEnable1_CheckedChanged);
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.plAdvancedSetting1);
            this.GroupBox1.Controls.Add(this.cbxAdvancedSetting1);
            this.GroupBox1.Controls.Add(this.Label31);
            this.GroupBox1.Controls.Add(this.Label32);
            this.GroupBox1.Controls.Add(this.Label33);
            this.GroupBox1.Controls.Add(this.Label34);
            this.GroupBox1.Controls.Add(this.nudAdNumber1);
            this.GroupBox1.Controls.Add(this.nudAdClock1);
            this.GroupBox1.Controls.Add(this.nudDaFrequency1);
            this.GroupBox1.Controls.Add(this.Label35);
            this.GroupBox1.Controls.Add(this.Label20);
            this.GroupBox1.Controls.Add(this.cbxJP1Setting1);
            this.GroupBox1.Controls.Add(this.Label21);
            this.GroupBox1.Controls.Add(this.Label22);
            this.GroupBox1.Controls.Add(this.Label23);
            this.GroupBox1.Controls.Add(this.cbxGreenLine1);
            this.GroupBox1.Controls.Add(this.cbxBlueLine1);
            this.GroupBox1.Controls.Add(this.cbxRedLine1);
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
            this.GroupBox1.Location = new System.Drawing.Point(12, 335);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(624, 295);
            this.GroupBox1.TabIndex = 47;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Enable";
            // 
            // plAdvancedSetting1
            // 
            this.plAdvancedSetting1.Controls.Add(this.Label9);
            this.plAdvancedSetting1.Controls.Add(this.nudDaAmplitude1);
            this.plAdvancedSetting1.Controls.Add(this.nudDaWave1);
            this.plAdvancedSetting1.Controls.Add(this.nudLowAlarm1);
            this.plAdvancedSetting1.Controls.Add(this.nudHighAlarm1);
            this.plAdvancedSetting1.Controls.Add(this.Label16);
            this.plAdvancedSetting1.Controls.Add(this.Label18);
            this.plAdvancedSetting1.Controls.Add(this.Label30);
            this.plAdvancedSetting1.Location = new System.Drawing.Point(133, 49);
            this.plAdvancedSetting1.Name = "plAdvancedSetting1";
            this.plAdvancedSetting1.Size = new System.Drawing.Size(486, 27);
            this.plAdvancedSetting1.TabIndex = 69;
            this.plAdvancedSetting1.Visible = false;
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.ForeColor = System.Drawing.Color.Indigo;
            this.Label9.Location = new System.Drawing.Point(367, 5);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(70, 12);
            this.Label9.TabIndex = 51;
            this.Label9.Text = "HighAlarm:";
            // 
            // nudDaAmplitude1
            // 
            this.nudDaAmplitude1.Location = new System.Drawing.Point(192, 3);
            this.nudDaAmplitude1.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.nudDaAmplitude1.Minimum = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            this.nudDaAmplitude1.Name = "nudDaAmplitude1";
            this.nudDaAmplitude1.Size = new System.Drawing.Size(50, 22);
            this.nudDaAmplitude1.TabIndex = 15;
            this.nudDaAmplitude1.Value = new decimal(new int[] {
            5,
            0,
            0,
            0});
            // 
            // nudDaWave1
            // 
            this.nudDaWave1.Location = new System.Drawing.Point(71, 3);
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
            20,
            0,
            0,
            0});
            // 
            // nudLowAlarm1
            // 
            this.nudLowAlarm1.Location = new System.Drawing.Point(321, 3);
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
            this.nudLowAlarm1.TabIndex = 18;
            this.nudLowAlarm1.Value = new decimal(new int[] {
            10,
            0,
            0,
            -2147483648});
            // 
            // nudHighAlarm1
            // 
            this.nudHighAlarm1.Location = new System.Drawing.Point(439, 3);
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
            this.nudHighAlarm1.TabIndex = 19;
            this.nudHighAlarm1.Value = new decimal(new int[] {
            10,
            0,
            0,
            0});
            // 
            // Label16
            // 
            this.Label16.AutoSize = true;
            this.Label16.ForeColor = System.Drawing.Color.Indigo;
            this.Label16.Location = new System.Drawing.Point(0, 5);
            this.Label16.Name = "Label16";
            this.Label16.Size = new System.Drawing.Size(69, 12);
            this.Label16.TabIndex = 46;
            this.Label16.Text = "Out Waves:";
            // 
            // Label18
            // 
            this.Label18.AutoSize = true;
            this.Label18.ForeColor = System.Drawing.Color.Indigo;
            this.Label18.Location = new System.Drawing.Point(123, 5);
            this.Label18.Name = "Label18";
            this.Label18.Size = new System.Drawing.Size(67, 12);
            this.Label18.TabIndex = 47;
            this.Label18.Text = "Amplitude:";
            // 
            // Label30
            // 
            this.Label30.AutoSize = true;
            this.Label30.ForeColor = System.Drawing.Color.Indigo;
            this.Label30.Location = new System.Drawing.Point(248, 5);
            this.Label30.Name = "Label30";
            this.Label30.Size = new System.Drawing.Size(71, 12);
            this.Label30.TabIndex = 45;
            this.Label30.Text = " LowAlarm:";
            // 
            // cbxAdvancedSetting1
            // 
            this.cbxAdvancedSetting1.AutoSize = true;
            this.cbxAdvancedSetting1.Location = new System.Drawing.Point(116, 54);
            this.cbxAdvancedSetting1.Name = "cbxAdvancedSetting1";
            this.cbxAdvancedSetting1.Size = new System.Drawing.Size(15, 14);
            this.cbxAdvancedSetting1.TabIndex = 74;
            this.cbxAdvancedSetting1.UseVisualStyleBackColor = true;
            this.cbxAdvancedSetting1.CheckedChanged += new System.EventHandler(this.cbxAdvancedSetting_CheckedChanged);
            // 
            // Label31
            // 
            this.Label31.AutoSize = true;
            this.Label31.ForeColor = System.Drawing.Color.Indigo;
            this.Label31.Location = new System.Drawing.Point(10, 53);
            this.Label31.Name = "Label31";
            this.Label31.Size = new System.Drawing.Size(105, 12);
            this.Label31.TabIndex = 73;
            this.Label31.Text = "Advanced setting:";
            // 
            // Label32
            // 
            this.Label32.AutoSize = true;
            this.Label32.ForeColor = System.Drawing.Color.Indigo;
            this.Label32.Location = new System.Drawing.Point(443, 28);
            this.Label32.Name = "Label32";
            this.Label32.Size = new System.Drawing.Size(113, 12);
            this.Label32.TabIndex = 72;
            this.Label32.Text = "Sampling Amount :";
            // 
            // Label33
            // 
            this.Label33.AutoSize = true;
            this.Label33.ForeColor = System.Drawing.Color.Indigo;
            this.Label33.Location = new System.Drawing.Point(399, 28);
            this.Label33.Name = "Label33";
            this.Label33.Size = new System.Drawing.Size(29, 12);
            this.Label33.TabIndex = 71;
            this.Label33.Text = "KHz";
            // 
            // Label34
            // 
            this.Label34.AutoSize = true;
            this.Label34.ForeColor = System.Drawing.Color.Indigo;
            this.Label34.Location = new System.Drawing.Point(248, 28);
            this.Label34.Name = "Label34";
            this.Label34.Size = new System.Drawing.Size(94, 12);
            this.Label34.TabIndex = 70;
            this.Label34.Text = "Sampling Rate :";
            // 
            // nudAdNumber1
            // 
            this.nudAdNumber1.Location = new System.Drawing.Point(562, 26);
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
            this.nudAdNumber1.TabIndex = 68;
            this.nudAdNumber1.Value = new decimal(new int[] {
            200,
            0,
            0,
            0});
            // 
            // nudAdClock1
            // 
            this.nudAdClock1.Location = new System.Drawing.Point(348, 26);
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
            this.nudAdClock1.Size = new System.Drawing.Size(45, 22);
            this.nudAdClock1.TabIndex = 67;
            this.nudAdClock1.Value = new decimal(new int[] {
            100,
            0,
            0,
            0});
            // 
            // nudDaFrequency1
            // 
            this.nudDaFrequency1.Location = new System.Drawing.Point(162, 26);
            this.nudDaFrequency1.Maximum = new decimal(new int[] {
            65535,
            0,
            0,
            0});
            this.nudDaFrequency1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.nudDaFrequency1.Name = "nudDaFrequency1";
            this.nudDaFrequency1.Size = new System.Drawing.Size(45, 22);
            this.nudDaFrequency1.TabIndex = 66;
            this.nudDaFrequency1.Value = new decimal(new int[] {
            180,
            0,
            0,
            0});
            // 
            // Label35
            // 
            this.Label35.AutoSize = true;
            this.Label35.Font = new System.Drawing.Font("PMingLiU", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label35.ForeColor = System.Drawing.Color.Indigo;
            this.Label35.Location = new System.Drawing.Point(77, 28);
            this.Label35.Name = "Label35";
            this.Label35.Size = new System.Drawing.Size(58, 12);
            this.Label35.TabIndex = 65;
            this.Label35.Text = "Element :";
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
            // Label7
            // 
            this.Label7.AutoSize = true;
            this.Label7.ForeColor = System.Drawing.Color.Indigo;
            this.Label7.Location = new System.Drawing.Point(27, 190);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(21, 12);
            this.Label7.TabIndex = 8;
            this.Label7.Text = "0V";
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
            this.pbxShow1.Size = new System.Drawing.Size(540, 182);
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
            this.ClientSize = new System.Drawing.Size(648, 643);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Controls.Add(this.lblTotalBoard);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.GroupBox0);
            this.Controls.Add(this.ckbBoardEnable1);
            this.Controls.Add(this.GroupBox1);
            this.Name = "Form1";
            this.Text = "PCI-180X M_Function_3";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.Load += new System.EventHandler(this.Form1_Load);
            this.GroupBox0.ResumeLayout(false);
            this.GroupBox0.PerformLayout();
            this.plAdvancedSetting0.ResumeLayout(false);
            this.plAdvancedSetting0.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)this.nudDaAmplitude0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudDaWave0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudLowAlarm0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudHighAlarm0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudAdNumber0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudAdClock0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudDaFrequency0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pbxShow0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudActiveBoard0).EndInit();
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            this.plAdvancedSetting1.ResumeLayout(false);
            this.plAdvancedSetting1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)this.nudDaAmplitude1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudDaWave1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudLowAlarm1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudHighAlarm1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudAdNumber1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudAdClock1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudDaFrequency1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pbxShow1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.nudActiveBoard1).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.Button btnActive;
        internal System.Windows.Forms.Label lblTotalBoard;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.GroupBox GroupBox0;
        internal System.Windows.Forms.Panel plAdvancedSetting0;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.NumericUpDown nudDaAmplitude0;
        internal System.Windows.Forms.NumericUpDown nudDaWave0;
        internal System.Windows.Forms.NumericUpDown nudLowAlarm0;
        internal System.Windows.Forms.NumericUpDown nudHighAlarm0;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.Label Label24;
        internal System.Windows.Forms.CheckBox cbxAdvancedSetting0;
        internal System.Windows.Forms.Label Label25;
        internal System.Windows.Forms.Label Label26;
        internal System.Windows.Forms.Label Label27;
        internal System.Windows.Forms.Label Label28;
        internal System.Windows.Forms.NumericUpDown nudAdNumber0;
        internal System.Windows.Forms.Label Label15;
        internal System.Windows.Forms.ComboBox cbxGreenLine0;
        internal System.Windows.Forms.NumericUpDown nudAdClock0;
        internal System.Windows.Forms.ComboBox cbxRedLine0;
        internal System.Windows.Forms.NumericUpDown nudDaFrequency0;
        internal System.Windows.Forms.ComboBox cbxBlueLine0;
        internal System.Windows.Forms.Label Label19;
        internal System.Windows.Forms.Label Label29;
        internal System.Windows.Forms.Label Label14;
        internal System.Windows.Forms.TextBox txbConnectInfo;
        internal System.Windows.Forms.Label Label17;
        internal System.Windows.Forms.Label Label12;
        internal System.Windows.Forms.ComboBox cbxJP1Setting0;
        internal System.Windows.Forms.Label Label6;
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
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.NumericUpDown nudDaAmplitude1;
        internal System.Windows.Forms.NumericUpDown nudDaWave1;
        internal System.Windows.Forms.NumericUpDown nudLowAlarm1;
        internal System.Windows.Forms.NumericUpDown nudHighAlarm1;
        internal System.Windows.Forms.Label Label16;
        internal System.Windows.Forms.Label Label18;
        internal System.Windows.Forms.Label Label30;
        internal System.Windows.Forms.CheckBox cbxAdvancedSetting1;
        internal System.Windows.Forms.Label Label31;
        internal System.Windows.Forms.Label Label32;
        internal System.Windows.Forms.Label Label33;
        internal System.Windows.Forms.Label Label34;
        internal System.Windows.Forms.NumericUpDown nudAdNumber1;
        internal System.Windows.Forms.NumericUpDown nudAdClock1;
        internal System.Windows.Forms.NumericUpDown nudDaFrequency1;
        internal System.Windows.Forms.Label Label35;
        internal System.Windows.Forms.Label Label20;
        internal System.Windows.Forms.ComboBox cbxJP1Setting1;
        internal System.Windows.Forms.Label Label21;
        internal System.Windows.Forms.Label Label22;
        internal System.Windows.Forms.Label Label23;
        internal System.Windows.Forms.ComboBox cbxGreenLine1;
        internal System.Windows.Forms.ComboBox cbxBlueLine1;
        internal System.Windows.Forms.ComboBox cbxRedLine1;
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
    }
}
