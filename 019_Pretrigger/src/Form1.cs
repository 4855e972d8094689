/*
 * Runs a pre-trigger acquisition on a PCI-180X board through the P180X driver and plots up to
 * three channels in a picture box. Loading initializes the driver and fills the pickers. The
 * card-type and JP1 handlers rebuild the range and channel lists, and the scan later turns their
 * indices into driver codes. Pressing Active starts a loop; each pass activates the chosen board,
 * queues the selected channels and starts the scan. It then polls until the scan completes or is
 * stopped, and redraws each channel from its block of the shared buffer. The button's own text
 * serves as the run flag, and closing the form calls DriverClose.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Threading;
using System.Windows.Forms;
using p180x_Ns;
namespace Pre_trigger
{
	public class Form1 : Form
	{
		private IContainer components;
		internal Button btnExit;
		internal Button btnActive;
		internal Label lblTotalBoard;
		internal Label Label1;
		internal GroupBox GroupBox0;
		internal TextBox txbConnectInfo;
		internal Panel plAdvancedSetting0;
		internal Label Label28;
		internal NumericUpDown nudLowAlarm0;
		internal NumericUpDown nudHighAlarm0;
		internal NumericUpDown nudAverage0;
		internal ComboBox cbxAlarmType0;
		internal Label Label8;
		internal Label Label25;
		internal Label Label24;
		internal CheckBox cbxAdvancedSetting0;
		internal Label Label21;
		internal Label Label5;
		internal Label Label4;
		internal NumericUpDown nudSamplingRate0;
		internal Label Label14;
		internal ComboBox cbxJP1Setting0;
		internal Label Label15;
		internal Label Label17;
		internal Label Label19;
		internal ComboBox cbxGreenLine0;
		internal ComboBox cbxBlueLine0;
		internal ComboBox cbxRedLine0;
		internal NumericUpDown nudSamplingAmount0;
		internal Label Label12;
		internal Label lblVcenter;
		internal Label lblBoard0VDown;
		internal Label lblBoard0VUp;
		internal PictureBox pbxShow0;
		internal Label Label3;
		internal NumericUpDown nudActiveBoard0;
		internal ComboBox cbxInputRange0;
		internal Label label2;
		internal ComboBox cbxCardType0;

		private short TotalBoard;
		private short RetValue;
		/// <summary>
		/// Holds one block of SamplingAmount samples per queued channel, in red, blue, green order;
		/// an unselected line takes no block, so later channels move down one block.
		/// </summary>
		private short[] fbuffer0;
		private short channel;
		/// <summary>
		/// Counts channels queued in the current pass and also picks each channel's block offset.
		/// </summary>
		private short ChScanNum0;
		private short SamplingRate;
		private short config;
		private short Status;
		private short Average;
		/// <summary>
		/// Nothing in this class assigns it, so the scan start receives its default of 0.
		/// </summary>
		private short Priority;
		/// <summary>
		/// Loaded from the alarm controls before queuing, then overwritten by the status poll's
		/// output values on every poll.
		/// </summary>
		private short LowAlarm;
		private short HighAlarm;
		private short AlarmType;

		/// <summary>
		/// Row is card type index / 2, so the two L types use row 0 and the two H types row 1.
		/// Column is the input range index, and each entry is the full span of that range. Column
		/// order must match the list the card-type handler builds.
		/// </summary>
		private double[][] InputRangeTable = new double[][]
		{
			new double[] { 10.0, 5.0, 2.5, 1.25, 20.0, 10.0, 5.0, 2.5, 5.0, 2.5, 1.25, 0.625 },
			new double[] { 10.0, 1.0, 0.1, 0.01, 20.0, 2.0, 0.2, 0.02, 5.0, 0.5, 0.05, 0.005 }
		};

		public Form1()
		{
			InitializeComponent();
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// The connection text box and the plot picture box share the same bounds, so the plot only
		/// shows once the text box is hidden. The alarm bounds encode -10 to 10. A minimum of 1 on
		/// average and sampling rate keeps later divisions by those values nonzero.
		/// </summary>
		private void InitializeComponent()
		{
			ComponentResourceManager resources = new ComponentResourceManager(typeof(Form1));
			btnExit = new Button();
			btnActive = new Button();
			lblTotalBoard = new Label();
			Label1 = new Label();
			GroupBox0 = new GroupBox();
			txbConnectInfo = new TextBox();
			plAdvancedSetting0 = new Panel();
			Label28 = new Label();
			nudLowAlarm0 = new NumericUpDown();
			nudHighAlarm0 = new NumericUpDown();
			nudAverage0 = new NumericUpDown();
			cbxAlarmType0 = new ComboBox();
			Label8 = new Label();
			Label25 = new Label();
			Label24 = new Label();
			cbxAdvancedSetting0 = new CheckBox();
			Label21 = new Label();
			Label5 = new Label();
			Label4 = new Label();
			nudSamplingRate0 = new NumericUpDown();
			Label14 = new Label();
			cbxJP1Setting0 = new ComboBox();
			Label15 = new Label();
			Label17 = new Label();
			Label19 = new Label();
			cbxGreenLine0 = new ComboBox();
			cbxBlueLine0 = new ComboBox();
			cbxRedLine0 = new ComboBox();
			nudSamplingAmount0 = new NumericUpDown();
			Label12 = new Label();
			lblVcenter = new Label();
			lblBoard0VDown = new Label();
			lblBoard0VUp = new Label();
			pbxShow0 = new PictureBox();
			Label3 = new Label();
			nudActiveBoard0 = new NumericUpDown();
			cbxInputRange0 = new ComboBox();
			label2 = new Label();
			cbxCardType0 = new ComboBox();
			GroupBox0.SuspendLayout();
			plAdvancedSetting0.SuspendLayout();
			((ISupportInitialize)nudLowAlarm0).BeginInit();
			((ISupportInitialize)nudHighAlarm0).BeginInit();
			((ISupportInitialize)nudAverage0).BeginInit();
			((ISupportInitialize)nudSamplingRate0).BeginInit();
			((ISupportInitialize)nudSamplingAmount0).BeginInit();
			((ISupportInitialize)pbxShow0).BeginInit();
			((ISupportInitialize)nudActiveBoard0).BeginInit();
			SuspendLayout();

			btnExit.Location = new Point(545, 5);
			btnExit.Name = "btnExit";
			btnExit.Size = new Size(75, 23);
			btnExit.TabIndex = 64;
			btnExit.Text = "Exit";
			btnExit.UseVisualStyleBackColor = true;
			btnExit.Click += new EventHandler(btnExit_Click);

			btnActive.Location = new Point(464, 5);
			btnActive.Name = "btnActive";
			btnActive.Size = new Size(75, 23);
			btnActive.TabIndex = 63;
			btnActive.Text = "Active";
			btnActive.UseVisualStyleBackColor = true;
			btnActive.Click += new EventHandler(btnActive_Click);

			lblTotalBoard.AutoSize = true;
			lblTotalBoard.Location = new Point(82, 9);
			lblTotalBoard.Name = "lblTotalBoard";
			lblTotalBoard.Size = new Size(43, 12);
			lblTotalBoard.TabIndex = 61;
			lblTotalBoard.Text = "EMPTY";

			Label1.AutoSize = true;
			Label1.Location = new Point(12, 9);
			Label1.Name = "Label1";
			Label1.Size = new Size(64, 12);
			Label1.TabIndex = 60;
			Label1.Text = "TotalBoard :";

			GroupBox0.Controls.Add(txbConnectInfo);
			GroupBox0.Controls.Add(plAdvancedSetting0);
			GroupBox0.Controls.Add(cbxAdvancedSetting0);
			GroupBox0.Controls.Add(Label21);
			GroupBox0.Controls.Add(Label5);
			GroupBox0.Controls.Add(Label4);
			GroupBox0.Controls.Add(nudSamplingRate0);
			GroupBox0.Controls.Add(Label14);
			GroupBox0.Controls.Add(cbxJP1Setting0);
			GroupBox0.Controls.Add(Label15);
			GroupBox0.Controls.Add(Label17);
			GroupBox0.Controls.Add(Label19);
			GroupBox0.Controls.Add(cbxGreenLine0);
			GroupBox0.Controls.Add(cbxBlueLine0);
			GroupBox0.Controls.Add(cbxRedLine0);
			GroupBox0.Controls.Add(nudSamplingAmount0);
			GroupBox0.Controls.Add(Label12);
			GroupBox0.Controls.Add(lblVcenter);
			GroupBox0.Controls.Add(lblBoard0VDown);
			GroupBox0.Controls.Add(lblBoard0VUp);
			GroupBox0.Controls.Add(pbxShow0);
			GroupBox0.Controls.Add(Label3);
			GroupBox0.Controls.Add(nudActiveBoard0);
			GroupBox0.Controls.Add(cbxInputRange0);
			GroupBox0.Controls.Add(label2);
			GroupBox0.Controls.Add(cbxCardType0);
			GroupBox0.Font = new Font("PMingLiU", 9f, FontStyle.Bold, GraphicsUnit.Point, (byte)136);
			GroupBox0.ForeColor = Color.Indigo;
			GroupBox0.Location = new Point(12, 34);
			GroupBox0.Name = "GroupBox0";
			GroupBox0.Size = new Size(624, 295);
			GroupBox0.TabIndex = 62;
			GroupBox0.TabStop = false;

			txbConnectInfo.Location = new Point(72, 106);
			txbConnectInfo.Multiline = true;
			txbConnectInfo.Name = "txbConnectInfo";
			txbConnectInfo.Size = new Size(540, 182);
			txbConnectInfo.TabIndex = 71;
			txbConnectInfo.Text = resources.GetString("txbConnectInfo.Text");

			plAdvancedSetting0.Controls.Add(Label28);
			plAdvancedSetting0.Controls.Add(nudLowAlarm0);
			plAdvancedSetting0.Controls.Add(nudHighAlarm0);
			plAdvancedSetting0.Controls.Add(nudAverage0);
			plAdvancedSetting0.Controls.Add(cbxAlarmType0);
			plAdvancedSetting0.Controls.Add(Label8);
			plAdvancedSetting0.Controls.Add(Label25);
			plAdvancedSetting0.Controls.Add(Label24);
			plAdvancedSetting0.Location = new Point(104, 52);
			plAdvancedSetting0.Name = "plAdvancedSetting0";
			plAdvancedSetting0.Size = new Size(511, 28);
			plAdvancedSetting0.TabIndex = 56;
			plAdvancedSetting0.Visible = false;

			Label28.AutoSize = true;
			Label28.Location = new Point(5, 5);
			Label28.Name = "Label28";
			Label28.Size = new Size(55, 12);
			Label28.TabIndex = 47;
			Label28.Text = "Average:";

			nudLowAlarm0.Location = new Point(179, 3);
			nudLowAlarm0.Maximum = new decimal(new int[] { 10, 0, 0, 0 });
			nudLowAlarm0.Minimum = new decimal(new int[] { 10, 0, 0, -2147483648 });
			nudLowAlarm0.Name = "nudLowAlarm0";
			nudLowAlarm0.Size = new Size(40, 22);
			nudLowAlarm0.TabIndex = 18;
			nudLowAlarm0.Value = new decimal(new int[] { 10, 0, 0, -2147483648 });

			nudHighAlarm0.Location = new Point(301, 3);
			nudHighAlarm0.Maximum = new decimal(new int[] { 10, 0, 0, 0 });
			nudHighAlarm0.Minimum = new decimal(new int[] { 10, 0, 0, -2147483648 });
			nudHighAlarm0.Name = "nudHighAlarm0";
			nudHighAlarm0.Size = new Size(40, 22);
			nudHighAlarm0.TabIndex = 19;
			nudHighAlarm0.Value = new decimal(new int[] { 10, 0, 0, 0 });

			nudAverage0.Location = new Point(66, 3);
			nudAverage0.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
			nudAverage0.Name = "nudAverage0";
			nudAverage0.Size = new Size(34, 22);
			nudAverage0.TabIndex = 48;
			nudAverage0.Value = new decimal(new int[] { 1, 0, 0, 0 });

			cbxAlarmType0.FormattingEnabled = true;
			cbxAlarmType0.Items.AddRange(new object[] { "No Alarm", "High Alarm", "Low Alarm", "In Alarm", "Out Alarm" });
			cbxAlarmType0.Location = new Point(424, 2);
			cbxAlarmType0.Name = "cbxAlarmType0";
			cbxAlarmType0.Size = new Size(84, 20);
			cbxAlarmType0.TabIndex = 41;

			Label8.AutoSize = true;
			Label8.Location = new Point(106, 5);
			Label8.Name = "Label8";
			Label8.Size = new Size(67, 12);
			Label8.TabIndex = 44;
			Label8.Text = "LowAlarm:";

			Label25.AutoSize = true;
			Label25.Location = new Point(347, 5);
			Label25.Name = "Label25";
			Label25.Size = new Size(71, 12);
			Label25.TabIndex = 46;
			Label25.Text = "AlarmType:";

			Label24.AutoSize = true;
			Label24.Location = new Point(225, 5);
			Label24.Name = "Label24";
			Label24.Size = new Size(70, 12);
			Label24.TabIndex = 45;
			Label24.Text = "HighAlarm:";

			cbxAdvancedSetting0.AutoSize = true;
			cbxAdvancedSetting0.Location = new Point(77, 57);
			cbxAdvancedSetting0.Name = "cbxAdvancedSetting0";
			cbxAdvancedSetting0.Size = new Size(15, 14);
			cbxAdvancedSetting0.TabIndex = 55;
			cbxAdvancedSetting0.UseVisualStyleBackColor = true;
			cbxAdvancedSetting0.CheckedChanged += new EventHandler(cbxAdvancedSetting0_CheckedChanged);

			Label21.AutoSize = true;
			Label21.Location = new Point(7, 57);
			Label21.Name = "Label21";
			Label21.Size = new Size(64, 12);
			Label21.TabIndex = 54;
			Label21.Text = "Advanced:";

			Label5.AutoSize = true;
			Label5.Location = new Point(447, 28);
			Label5.Name = "Label5";
			Label5.Size = new Size(109, 12);
			Label5.TabIndex = 43;
			Label5.Text = "SamplingAmount :";

			Label4.AutoSize = true;
			Label4.Location = new Point(269, 28);
			Label4.Name = "Label4";
			Label4.Size = new Size(124, 12);
			Label4.TabIndex = 42;
			Label4.Text = "SamplingRate(KHz) :";

			nudSamplingRate0.Location = new Point(399, 26);
			nudSamplingRate0.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
			nudSamplingRate0.Name = "nudSamplingRate0";
			nudSamplingRate0.Size = new Size(42, 22);
			nudSamplingRate0.TabIndex = 40;
			nudSamplingRate0.Value = new decimal(new int[] { 100, 0, 0, 0 });

			Label14.AutoSize = true;
			Label14.Location = new Point(7, 83);
			Label14.Name = "Label14";
			Label14.Size = new Size(75, 12);
			Label14.TabIndex = 32;
			Label14.Text = "JP1 Setting :";

			cbxJP1Setting0.FormattingEnabled = true;
			cbxJP1Setting0.Items.AddRange(new object[] { "Single-End", "Differential" });
			cbxJP1Setting0.Location = new Point(88, 80);
			cbxJP1Setting0.Name = "cbxJP1Setting0";
			cbxJP1Setting0.Size = new Size(89, 20);
			cbxJP1Setting0.TabIndex = 33;
			cbxJP1Setting0.SelectedIndexChanged += new EventHandler(cbxJP1Setting0_SelectedIndexChanged);

			Label15.AutoSize = true;
			Label15.Font = new Font("PMingLiU", 9f, FontStyle.Bold, GraphicsUnit.Point, (byte)136);
			Label15.ForeColor = Color.DarkGreen;
			Label15.Location = new Point(473, 83);
			Label15.Name = "Label15";
			Label15.Size = new Size(44, 12);
			Label15.TabIndex = 39;
			Label15.Text = "───";

			Label17.AutoSize = true;
			Label17.ForeColor = Color.Blue;
			Label17.Location = new Point(328, 83);
			Label17.Name = "Label17";
			Label17.Size = new Size(44, 12);
			Label17.TabIndex = 38;
			Label17.Text = "───";

			Label19.AutoSize = true;
			Label19.ForeColor = Color.Red;
			Label19.Location = new Point(183, 83);
			Label19.Name = "Label19";
			Label19.Size = new Size(44, 12);
			Label19.TabIndex = 37;
			Label19.Text = "───";

			cbxGreenLine0.FormattingEnabled = true;
			cbxGreenLine0.Location = new Point(523, 80);
			cbxGreenLine0.Name = "cbxGreenLine0";
			cbxGreenLine0.Size = new Size(89, 20);
			cbxGreenLine0.TabIndex = 36;

			cbxBlueLine0.FormattingEnabled = true;
			cbxBlueLine0.Location = new Point(378, 80);
			cbxBlueLine0.Name = "cbxBlueLine0";
			cbxBlueLine0.Size = new Size(89, 20);
			cbxBlueLine0.TabIndex = 35;

			cbxRedLine0.FormattingEnabled = true;
			cbxRedLine0.Location = new Point(233, 80);
			cbxRedLine0.Name = "cbxRedLine0";
			cbxRedLine0.Size = new Size(89, 20);
			cbxRedLine0.TabIndex = 34;

			nudSamplingAmount0.Location = new Point(562, 26);
			nudSamplingAmount0.Maximum = new decimal(new int[] { 10000, 0, 0, 0 });
			nudSamplingAmount0.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
			nudSamplingAmount0.Name = "nudSamplingAmount0";
			nudSamplingAmount0.Size = new Size(50, 22);
			nudSamplingAmount0.TabIndex = 17;
			nudSamplingAmount0.Value = new decimal(new int[] { 200, 0, 0, 0 });

			Label12.AutoSize = true;
			Label12.Location = new Point(73, 3);
			Label12.Name = "Label12";
			Label12.Size = new Size(83, 12);
			Label12.TabIndex = 9;
			Label12.Text = "ActiveBoard :";

			lblVcenter.AutoSize = true;
			lblVcenter.Location = new Point(21, 191);
			lblVcenter.Name = "lblVcenter";
			lblVcenter.Size = new Size(21, 12);
			lblVcenter.TabIndex = 8;
			lblVcenter.Text = "0V";

			lblBoard0VDown.AutoSize = true;
			lblBoard0VDown.Location = new Point(7, 276);
			lblBoard0VDown.Name = "lblBoard0VDown";
			lblBoard0VDown.Size = new Size(48, 12);
			lblBoard0VDown.TabIndex = 7;
			lblBoard0VDown.Text = "EMPTY";

			lblBoard0VUp.AutoSize = true;
			lblBoard0VUp.Location = new Point(7, 106);
			lblBoard0VUp.Name = "lblBoard0VUp";
			lblBoard0VUp.Size = new Size(48, 12);
			lblBoard0VUp.TabIndex = 6;
			lblBoard0VUp.Text = "EMPTY";

			pbxShow0.BackColor = SystemColors.ButtonHighlight;
			pbxShow0.Location = new Point(72, 106);
			pbxShow0.Name = "pbxShow0";
			pbxShow0.Size = new Size(540, 182);
			pbxShow0.TabIndex = 5;
			pbxShow0.TabStop = false;

			Label3.AutoSize = true;
			Label3.ForeColor = Color.Indigo;
			Label3.Location = new Point(213, 3);
			Label3.Name = "Label3";
			Label3.Size = new Size(68, 12);
			Label3.TabIndex = 4;
			Label3.Text = "CardType :";

			nudActiveBoard0.Location = new Point(162, 1);
			nudActiveBoard0.Name = "nudActiveBoard0";
			nudActiveBoard0.Size = new Size(45, 22);
			nudActiveBoard0.TabIndex = 3;

			cbxInputRange0.FormattingEnabled = true;
			cbxInputRange0.ItemHeight = 12;
			cbxInputRange0.Location = new Point(487, 0);
			cbxInputRange0.MaxDropDownItems = 12;
			cbxInputRange0.Name = "cbxInputRange0";
			cbxInputRange0.Size = new Size(125, 20);
			cbxInputRange0.TabIndex = 2;

			label2.AutoSize = true;
			label2.ForeColor = Color.Indigo;
			label2.Location = new Point(399, 3);
			label2.Name = "label2";
			label2.Size = new Size(82, 12);
			label2.TabIndex = 1;
			label2.Text = "InputRange : ";

			cbxCardType0.DisplayMember = "1";
			cbxCardType0.FormattingEnabled = true;
			cbxCardType0.Items.AddRange(new object[] { "PCI-1800L", "PCI-1802L", "PCI-1800H", "PCI-1802H" });
			cbxCardType0.Location = new Point(287, 0);
			cbxCardType0.Name = "cbxCardType0";
			cbxCardType0.Size = new Size(106, 20);
			cbxCardType0.TabIndex = 0;
			cbxCardType0.SelectedIndexChanged += new EventHandler(cbxCardType0_SelectedIndexChanged);

			AutoScaleDimensions = new SizeF(6f, 12f);
			AutoScaleMode = AutoScaleMode.Font;
			BackColor = SystemColors.ControlDarkDark;
			ClientSize = new Size(647, 336);
			Controls.Add(btnExit);
			Controls.Add(btnActive);
			Controls.Add(lblTotalBoard);
			Controls.Add(Label1);
			Controls.Add(GroupBox0);
			Name = "Form1";
			Text = "PCI-180X Pre trigger";
			FormClosed += new FormClosedEventHandler(Form1_FormClosed);
			Load += new EventHandler(Form1_Load);
			GroupBox0.ResumeLayout(false);
			GroupBox0.PerformLayout();
			plAdvancedSetting0.ResumeLayout(false);
			plAdvancedSetting0.PerformLayout();
			((ISupportInitialize)nudLowAlarm0).EndInit();
			((ISupportInitialize)nudHighAlarm0).EndInit();
			((ISupportInitialize)nudAverage0).EndInit();
			((ISupportInitialize)nudSamplingRate0).EndInit();
			((ISupportInitialize)nudSamplingAmount0).EndInit();
			((ISupportInitialize)pbxShow0).EndInit();
			((ISupportInitialize)nudActiveBoard0).EndInit();
			ResumeLayout(false);
			PerformLayout();
		}

		private void Form1_Load(object sender, EventArgs e)
		{
			// A nonzero result shows an error and closes the form before any control defaults are
			// set.
			if (P180X.DriverInit(out TotalBoard) != 0)
			{
				MessageBox.Show("PCI-180X INITIAL ERROR!!");
				Close();
				return;
			}
			lblTotalBoard.Text = TotalBoard.ToString();
			// Boards are numbered from 0, so two boards allow 0 and 1.
			nudActiveBoard0.Maximum = TotalBoard - 1;
			nudActiveBoard0.Minimum = 0;
			// Each assignment fires its change handler. The JP1 handler fills the line pickers, so
			// it must run before red and blue are set to channels 0 and 1.
			cbxCardType0.SelectedIndex = 0;
			cbxJP1Setting0.SelectedIndex = 0;
			cbxRedLine0.SelectedIndex = 1;
			cbxBlueLine0.SelectedIndex = 2;
			cbxAlarmType0.SelectedIndex = 0;
		}

		private void Form1_FormClosed(object sender, FormClosedEventArgs e)
		{
			P180X.DriverClose();
		}

		private void btnExit_Click(object sender, EventArgs e)
		{
			Close();
		}

		/// <summary>
		/// Draws a black zero line at mid-height, then joins DataNum samples of LineData from
		/// StartNum, spread evenly across the width.
		/// </summary>
		public void PictureBox_DrawLines(PictureBox Table, Pen LineColor, short[] LineData, int StartNum, int DataNum)
		{
			Graphics gs = Table.CreateGraphics();
			int i;
			PointF Prev;
			Prev = default(PointF);
			PointF Next;
			Next = default(PointF);
			Prev.X = 0f;
			Prev.Y = Table.Height / 2;
			Next.X = Table.Width;
			Next.Y = Table.Height / 2;
			gs.DrawLine(Pens.Black, Prev.X, Prev.Y, Next.X, Next.Y);
			// With width 540 and 50 points, points sit 10.8 pixels apart.
			double PointSpacing = Table.Width / (double)DataNum;
			// Codes 0 to 4095 map bottom to top: with height 182, code 4095 lands at y 0 and code
			// 0 at y 182.
			double PixelsPerCode = Table.Height / 4095.0;
			Prev.X = 0f;
			Prev.Y = (float)(PixelsPerCode * (4095 - LineData[StartNum]));
			for (i = 1; i <= DataNum - 1; i++)
			{
				Next.X = (float)(PointSpacing * i);
				Next.Y = (float)(PixelsPerCode * (4095 - LineData[i + StartNum]));
				gs.DrawLine(LineColor, Prev.X, Prev.Y, Next.X, Next.Y);
				Prev = Next;
			}
			gs.Dispose();
		}

		private void cbxCardType0_SelectedIndexChanged(object sender, EventArgs e)
		{
			cbxInputRange0.Items.Clear();
			// Indices 0 and 1 are the L cards. Both lists hold twelve ranges in InputRangeTable
			// column order, and indices 8 to 11 are the unipolar ranges the scan treats
			// differently.
			if (cbxCardType0.SelectedIndex < 2)
			{
				cbxInputRange0.Items.Add("    -5 ~ +5");
				cbxInputRange0.Items.Add("  -2.5 ~ +2.5");
				cbxInputRange0.Items.Add(" -1.25 ~ +1.25");
				cbxInputRange0.Items.Add("-0.625 ~ +0.625");
				cbxInputRange0.Items.Add("   -10 ~ +10");
				cbxInputRange0.Items.Add("    -5 ~ +5");
				cbxInputRange0.Items.Add("  -2.5 ~ +2.5");
				cbxInputRange0.Items.Add(" -1.25 ~ +1.25");
				cbxInputRange0.Items.Add("     0 ~ +5");
				cbxInputRange0.Items.Add("     0 ~ +2.5");
				cbxInputRange0.Items.Add("     0 ~ +1.25");
				cbxInputRange0.Items.Add("     0 ~ +0.625");
			}
			else
			{
				cbxInputRange0.Items.Add("    -5 ~ +5");
				cbxInputRange0.Items.Add("  -0.5 ~ +0.5");
				cbxInputRange0.Items.Add(" -0.05 ~ +0.05");
				cbxInputRange0.Items.Add("-0.005 ~ +0.005");
				cbxInputRange0.Items.Add("   -10 ~ +10");
				cbxInputRange0.Items.Add("    -1 ~ +1");
				cbxInputRange0.Items.Add("  -0.1 ~ +0.1");
				cbxInputRange0.Items.Add(" -0.01 ~ +0.01");
				cbxInputRange0.Items.Add("     0 ~ +5");
				cbxInputRange0.Items.Add("     0 ~ 0.5");
				cbxInputRange0.Items.Add("     0 ~ 0.05");
				cbxInputRange0.Items.Add("     0 ~ 0.005");
			}
			cbxInputRange0.SelectedIndex = 0;
		}

		private void cbxJP1Setting0_SelectedIndexChanged(object sender, EventArgs e)
		{
			cbxRedLine0.Items.Clear();
			cbxBlueLine0.Items.Clear();
			cbxGreenLine0.Items.Clear();
			cbxRedLine0.Items.Add("EMPTY");
			cbxBlueLine0.Items.Add("EMPTY");
			cbxGreenLine0.Items.Add("EMPTY");
			// Single-End (0) gives channels 0 to 15 and Differential (1) gives 0 to 7. Entry 0 is
			// EMPTY, so a picker's index minus one is its channel number.
			for (int i = 0; i <= 15 - 8 * cbxJP1Setting0.SelectedIndex; i++)
			{
				cbxRedLine0.Items.Add("Channel  " + i.ToString());
				cbxBlueLine0.Items.Add("Channel  " + i.ToString());
				cbxGreenLine0.Items.Add("Channel  " + i.ToString());
			}
			cbxRedLine0.SelectedIndex = 1;
			cbxBlueLine0.SelectedIndex = 0;
			cbxGreenLine0.SelectedIndex = 0;
		}

		private void cbxAdvancedSetting0_CheckedChanged(object sender, EventArgs e)
		{
			// The hidden panel's values are still read on every scan, so hiding it does not reset
			// average or alarms.
			if (cbxAdvancedSetting0.Checked)
			{
				plAdvancedSetting0.Visible = true;
			}
			else
			{
				plAdvancedSetting0.Visible = false;
			}
		}

		private void btnActive_Click(object sender, EventArgs e)
		{
			// A second click sets the text back to Active and returns. The loop running from the
			// first click sees that through DoEvents and ends after its current pass.
			if (btnActive.Text == "Active")
			{
				btnActive.Text = "Stop";
			}
			else
			{
				btnActive.Text = "Active";
				return;
			}
			txbConnectInfo.Visible = false;
			Application.DoEvents();
			int LineCount = 3;
			while (btnActive.Text == "Stop")
			{
				// Made anew on each pass, so all three channel blocks start at zero and a sampling
				// amount changed during a scan takes effect on the next one.
				fbuffer0 = new short[(int)nudSamplingAmount0.Value * LineCount];
				RetValue = P180X.ActiveBoard((short)nudActiveBoard0.Value);
				if (RetValue != 0)
				{
					MessageBox.Show("Can't active" + nudActiveBoard0.Value.ToString());
					btnActive.Text = "Active";
					return;
				}
				// The upper label is half the span, doubled for unipolar ranges. For an L card,
				// range 0 gives 10.0 / 2 = 5 V, and range 8 gives 5.0 / 2 * 2 = 5 V with a 0V
				// bottom.
				lblBoard0VUp.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2.0 * (1 << cbxInputRange0.SelectedIndex / 8)).ToString() + " V";
				if (cbxInputRange0.SelectedIndex < 8)
				{
					lblBoard0VDown.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2.0 * (1 << cbxInputRange0.SelectedIndex / 8) * -1.0).ToString() + " V";
					lblVcenter.Text = "0V";
				}
				else
				{
					lblBoard0VDown.Text = "0V";
					lblVcenter.Text = "";
				}
				// Return codes from clearing and queuing are summed. A nonzero sum is shown, but
				// the scan still starts.
				RetValue = P180X.ClearScan();
				// The range index plus 16 for H cards: PCI-1800H with range 5 gives 21.
				config = (short)(cbxInputRange0.SelectedIndex + cbxCardType0.SelectedIndex / 2 * 16);
				LowAlarm = (short)nudLowAlarm0.Value;
				HighAlarm = (short)nudHighAlarm0.Value;
				AlarmType = (short)cbxAlarmType0.SelectedIndex;
				Average = (short)nudAverage0.Value;
				ChScanNum0 = 0;
				if (cbxRedLine0.SelectedIndex != 0)
				{
					channel = (short)(cbxRedLine0.SelectedIndex - 1);
					RetValue += P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
					// Passes this channel's first block element by reference. With amount 200, the
					// second queued channel targets index 200.
					RetValue += P180X.SaveScan(ChScanNum0, out fbuffer0[(int)(nudSamplingAmount0.Value * ChScanNum0)]);
					ChScanNum0++;
				}
				if (cbxBlueLine0.SelectedIndex != 0)
				{
					channel = (short)(cbxBlueLine0.SelectedIndex - 1);
					RetValue += P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
					RetValue += P180X.SaveScan(ChScanNum0, out fbuffer0[(int)(nudSamplingAmount0.Value * ChScanNum0)]);
					ChScanNum0++;
				}
				if (cbxGreenLine0.SelectedIndex != 0)
				{
					channel = (short)(cbxGreenLine0.SelectedIndex - 1);
					RetValue += P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
					RetValue += P180X.SaveScan(ChScanNum0, out fbuffer0[(int)(nudSamplingAmount0.Value * ChScanNum0)]);
					ChScanNum0++;
				}
				if (ChScanNum0 == 0)
				{
					MessageBox.Show("Please set active board 0 at least 1 scanning channel");
					btnActive.Text = "Active";
					return;
				}
				if (RetValue != 0)
				{
					MessageBox.Show("The Return Error Code = " + RetValue.ToString());
				}
				// Converts kHz to the value passed to the driver: 100 kHz gives 80 and 1 kHz gives
				// 8000.
				SamplingRate = (short)(8000 / nudSamplingRate0.Value);
				RetValue = P180X.StartScanPreTrg(SamplingRate, (int)nudSamplingAmount0.Value, Priority);
				if (RetValue != 0)
				{
					MessageBox.Show("The Return Error Code = " + RetValue.ToString());
				}
				do
				{
					// DoEvents keeps the Stop click responsive while waiting for status 128.
					P180X.ReadScanStatus(out Status, out LowAlarm, out HighAlarm);
					Application.DoEvents();
					// Exit has closed the driver and disposed the form, so nothing is left to stop
					// or draw.
					if (IsDisposed) return;
					Thread.Sleep(20);
				}
				while (Status != 128 && btnActive.Text == "Stop");
				// Runs whether the scan completed or was stopped, then clears the plot so this
				// pass replaces the previous drawing.
				P180X.StopMagicScan();
				using (Graphics gs = pbxShow0.CreateGraphics()) gs.Clear(pbxShow0.BackColor);
				// Counts drawn lines in the same red, blue, green order used for queuing, so each
				// line reads the block its channel was saved to.
				int CHnum = 0;
				if (cbxRedLine0.SelectedIndex != 0)
				{
					// Plots this pass's SamplingAmount / Average points. For example, 200 samples
					// with Average 4 draws 50 points.
					PictureBox_DrawLines(pbxShow0, Pens.Red, fbuffer0, fbuffer0.Length / LineCount * CHnum, fbuffer0.Length / LineCount / Average);
					CHnum++;
				}
				if (cbxBlueLine0.SelectedIndex != 0)
				{
					PictureBox_DrawLines(pbxShow0, Pens.Blue, fbuffer0, fbuffer0.Length / LineCount * CHnum, fbuffer0.Length / LineCount / Average);
					CHnum++;
				}
				if (cbxGreenLine0.SelectedIndex != 0)
				{
					PictureBox_DrawLines(pbxShow0, Pens.Teal, fbuffer0, fbuffer0.Length / LineCount * CHnum, fbuffer0.Length / LineCount / Average);
				}
			}
			// The loop only ends once the text is no longer Stop, so this leaves the button at
			// Active.
			btnActive.Text = "Active";
		}
	}
}
