/*
 * Runs a continuous analog capture on a PCI-180X board through the P180X driver and plots up to
 * three chosen channels. Loading starts the driver and sets default choices, which fires the
 * handlers that fill the range and channel lists. The Active click calls GetChConfig to build the
 * per-channel arrays, activates the board and starts the scan. It then loops, reading buffers and
 * redrawing every marked channel, until Stop, a status of 8, or disposal of the form. GetChConfig
 * must run before Card0_StartScan, because the scan and the drawing loop both use ChannelStatus,
 * config and ChannelColor.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using p180x_Ns;


namespace Card_0_continuous_capture
{
	public partial class Form1
	{
		/// <summary>
		/// The row is cbxCardType.SelectedIndex / 2 and the column is the input range index;
		/// btnActive_Click shows value / 2 * (1 &lt;&lt; index / 8). For example, row 0, index 4
		/// gives 20 / 2 * 1 = 10 V, and row 1, index 9 gives 0.5 / 2 * 2 = 0.5 V.
		/// </summary>
		private double[][] InputRangeTable = new double[][] {
		new double[]{
			10,
			5,
			2.5,
			1.25,
			20,
			10,
			5,
			2.5,
			5,
			2.5,
			1.25,
			0.625
		},
		new double[]{
			10,
			1,
			0.1,
			0.01,
			20,
			2,
			0.2,
			0.02,
			5,
			0.5,
			0.05,
			0.005
		}
	};
		private short TotalBoard;
		private short RetValue;
		private short[] ChannelStatus = new short[32];
		private short[] config = new short[32];
		/// <summary>
		/// Both buffers hold SamplingAmount * ChScanNum samples; the drawing loop reads fbuffer1 as
		/// one block of SamplingAmount per marked channel, in ascending channel order.
		/// </summary>
		private short[] fbuffer0;
		private short[] fbuffer1;
		private short ChScanNum;
		private short SamplingRate;
		private short SamplingAmount;
		/// <summary>
		/// Only entries for marked channels are set; the drawing loop reads no others.
		/// </summary>
		private Pen[] ChannelColor = new Pen[32];
		private short Status;
		private int Taken, Remaining;

		private void Form1_Load(System.Object sender, System.EventArgs e)
		{

			//Initial 180X 
			if (P180X.DriverInit(out TotalBoard) != 0) {
				MessageBox.Show("PCI-180X INITIAL ERROR!!");
				// On failure the form closes before any list is filled, so no handler depends on
				// the driver being open.
				Close();
				return;
			}

			//Show TotalBoard
			lblTotalBoard.Text = TotalBoard.ToString();

			//initial parameter
			cbxCardType.SelectedIndex = 0;
			// Setting these indexes raises the SelectedIndexChanged handlers, which fill
			// cbxInputRange and the three channel lists before the line below picks an item.
			cbxJP1Setting.SelectedIndex = 0;
			cbxRedLine.SelectedIndex = 1;
		}

		/// <summary>
		/// Clears all 32 channels, then marks the channel chosen on each colored line with the same
		/// config word. If two lines pick one channel, ChScanNum still counts both and the later
		/// line's pen is kept.
		/// </summary>
		public void GetChConfig()
		{
			short Config;

			//initial active setting
			for (int i = 0; i <= 31; i++) {
				ChannelStatus[i] = 0;
				config[i] = 0;
			}
			ChScanNum = 0;

			//bit(0~3)=gain, bit5=Singal or Differential, bit6=PGL control, bit7=Dither, bit8=DA,every channel indivadual setting
			Config = Convert.ToInt16(cbxInputRange.SelectedIndex + cbxCardType.SelectedIndex / 2 * 16);

			//get channel for register setting
			if (cbxRedLine.SelectedIndex > 0) {
				// Index 0 is the EMPTY item, so item n maps to channel n - 1.
				ChannelStatus[cbxRedLine.SelectedIndex - 1] = 1;
				config[cbxRedLine.SelectedIndex - 1] = Config;
				ChannelColor[cbxRedLine.SelectedIndex - 1] = Pens.Red;
				ChScanNum += 1;
			}
			if (cbxBlueLine.SelectedIndex > 0) {
				ChannelStatus[cbxBlueLine.SelectedIndex - 1] = 1;
				config[cbxBlueLine.SelectedIndex - 1] = Config;
				ChannelColor[cbxBlueLine.SelectedIndex - 1] = Pens.Blue;
				ChScanNum += 1;
			}
			if (cbxGreenLine.SelectedIndex > 0) {
				ChannelStatus[cbxGreenLine.SelectedIndex - 1] = 1;
				config[cbxGreenLine.SelectedIndex - 1] = Config;
				ChannelColor[cbxGreenLine.SelectedIndex - 1] = Pens.DarkGreen;
				ChScanNum += 1;
			}
		}

		/// <summary>
		/// Draws a midline, then joins DataNum samples starting at StartNum, with 4095 at the top
		/// edge and 0 at the bottom. With a width of 540 and 200 samples, each step is 2.7 px; with
		/// a height of 208, a sample of 2048 lands near y = 104.
		/// </summary>
		public void PictureBox_DrawLines(PictureBox Table, Pen LineColor, short[] LineData, int StartNum, int DataNum)
		{
			Graphics g = Table.CreateGraphics();
			PointF NextPoint = new PointF();
			PointF CurPoint = new PointF();
			int i;
			double xStep;
			double yStep;
            //Draw X-Axis Line
            CurPoint.X = 0;
			CurPoint.Y = Table.Height / 2;
			NextPoint.X = Table.Width;
			NextPoint.Y = Table.Height / 2;
			g.DrawLine(Pens.Black, CurPoint.X, CurPoint.Y, NextPoint.X, NextPoint.Y);
			// The cast keeps the division in floating point, so a width of 540 with 200 samples
			// gives 2.7 rather than 2.
			xStep = (double)Table.Width / DataNum;
			yStep = Table.Height / 4095.0;
			CurPoint.X = 0;
            //Transfer DATA To Graphic Axis
            CurPoint.Y = (float)(yStep * (4095 - LineData[StartNum]));
			for (i = 1; i <= DataNum - 1; i++) {
				NextPoint.X = (float)(xStep * i);
				NextPoint.Y = (float)(yStep * (4095 - LineData[i + StartNum]));
				//DrawLine
				g.DrawLine(LineColor, CurPoint.X, CurPoint.Y, NextPoint.X, NextPoint.Y);
				CurPoint = NextPoint;
			}
			g.Dispose();
		}

		private void cbxCardType_SelectedIndexChanged(System.Object sender, System.EventArgs e)
		{

			cbxInputRange.Items.Clear();
			// Both lists have twelve entries in the same order as the InputRangeTable columns.
			// Indexes 0–7 are bipolar and 8–11 are unipolar, which btnActive_Click relies on.
			if (cbxCardType.SelectedIndex < 2) {
				cbxInputRange.Items.Add("    -5 ~ +5");
				cbxInputRange.Items.Add("  -2.5 ~ +2.5");
				cbxInputRange.Items.Add(" -1.25 ~ +1.25");
				cbxInputRange.Items.Add("-0.625 ~ +0.625");
				cbxInputRange.Items.Add("   -10 ~ +10");
				cbxInputRange.Items.Add("    -5 ~ +5");
				cbxInputRange.Items.Add("  -2.5 ~ +2.5");
				cbxInputRange.Items.Add(" -1.25 ~ +1.25");
				cbxInputRange.Items.Add("     0 ~ +5");
				cbxInputRange.Items.Add("     0 ~ +2.5");
				cbxInputRange.Items.Add("     0 ~ +1.25");
				cbxInputRange.Items.Add("     0 ~ +0.625");
			} else {
				cbxInputRange.Items.Add("    -5 ~ +5");
				cbxInputRange.Items.Add("  -0.5 ~ +0.5");
				cbxInputRange.Items.Add(" -0.05 ~ +0.05");
				cbxInputRange.Items.Add("-0.005 ~ +0.005");
				cbxInputRange.Items.Add("   -10 ~ +10");
				cbxInputRange.Items.Add("    -1 ~ +1");
				cbxInputRange.Items.Add("  -0.1 ~ +0.1");
				cbxInputRange.Items.Add(" -0.01 ~ +0.01");
				cbxInputRange.Items.Add("     0 ~ +5");
				cbxInputRange.Items.Add("     0 ~ 0.5");
				cbxInputRange.Items.Add("     0 ~ 0.05");
				cbxInputRange.Items.Add("     0 ~ 0.005");
			}
			cbxInputRange.SelectedIndex = 0;
		}

		private void cbxJP1Setting_SelectedIndexChanged(System.Object sender, System.EventArgs e)
		{
			int i;

			cbxRedLine.Items.Clear();
			cbxBlueLine.Items.Clear();
			cbxGreenLine.Items.Clear();

			cbxRedLine.Items.Add("EMPTY");
			cbxBlueLine.Items.Add("EMPTY");
			cbxGreenLine.Items.Add("EMPTY");

			// Single-End (index 0) lists channels 0–15, and Differential (index 1) lists channels
			// 0–7.
			for (i = 0; i <= (15 - 8 * cbxJP1Setting.SelectedIndex); i++) {
				cbxRedLine.Items.Add("Channel  " + i.ToString());
				cbxBlueLine.Items.Add("Channel  " + i.ToString());
				cbxGreenLine.Items.Add("Channel  " + i.ToString());
			}

			cbxRedLine.SelectedIndex = 1;
			cbxBlueLine.SelectedIndex = 0;
			cbxGreenLine.SelectedIndex = 0;

		}

		private void Form1_FormClosed(object sender, System.Windows.Forms.FormClosedEventArgs e)
		{
			//Close 180X
			P180X.DriverClose();
		}

		private void btnExit_Click(System.Object sender, System.EventArgs e)
		{
			Close();
			return;
		}

		//extra Card0 FIFO to array
		private void btnActive_Click(System.Object sender, System.EventArgs e)
		{
			int i;
			int arrayStartNum;

			// The button text doubles as the run flag: a second click only flips it back, and the
			// running loop sees the change after Application.DoEvents.
			if (btnActive.Text == "Active") {
				btnActive.Text = "Stop";
			} else {
				btnActive.Text = "Active";
				return;
			}
			txbConnectInfo.Visible = false;
			// Lets the hidden text box repaint before the blocking setup and loop begin.
			Application.DoEvents();
			//The Active Channel Parameter
			GetChConfig();

			//1.Check Active channek number i register setting
			if (ChScanNum == 0) {
				MessageBox.Show("Please set active board 0 at least 1 scanning channel");
				btnActive.Text = "Active";
				return;
			}
			//2.Radim memory allocate & parameter setting
			fbuffer0 = new short[(int)nudSamplingAmount.Value * ChScanNum];

			//the buffer for scanning mode in active channel order
			fbuffer1 = new short[(int)nudSamplingAmount.Value * ChScanNum];

			//3.Active AD board 0
			RetValue = P180X.ActiveBoard((short)(nudActiveBoard.Value));
			if (RetValue != 0) {
				MessageBox.Show("Can't active" + nudActiveBoard.Value);
				btnActive.Text = "Active";
				return;
			}
			//Show Scale lable
			lblBoardVUp.Text = (InputRangeTable[cbxCardType.SelectedIndex / 2][cbxInputRange.SelectedIndex] / 2 * (1 << cbxInputRange.SelectedIndex / 8)) + " V";
			//Bipolar
			if (cbxInputRange.SelectedIndex < 8) {
				lblBoardVDown.Text = (InputRangeTable[cbxCardType.SelectedIndex / 2][cbxInputRange.SelectedIndex] / 2 * (1 << cbxInputRange.SelectedIndex / 8) * -1) + " V";
				lblVcenter.Text = "0V";
			//Unipolar
			} else {
				lblBoardVDown.Text = "0V";
				lblVcenter.Text = "";
			}

			//4.Start AD scan 
			SamplingRate = (short)(8000 / nudSamplingRate.Value);
			SamplingAmount = Convert.ToInt16(nudSamplingAmount.Value);

			RetValue = P180X.Card0_StartScan(SamplingRate, ChannelStatus, config, SamplingAmount);
			if (RetValue != 0) {
				MessageBox.Show("The Return Error Code = " + RetValue);
				btnActive.Text = "Active";
				return;
			}

			// Ends when the status is 8 or the button no longer reads Stop.
			do {
				 //5.Check AD FIFO full Flag
				RetValue = P180X.Card0_ReadStatus(fbuffer0, fbuffer1, out Taken, out Remaining, out Status);
				if (RetValue == 0) {
					//6.Clear pic box
					using (Graphics g = pbxShow.CreateGraphics()) g.Clear(pbxShow.BackColor);

					// Counts marked channels seen so far, which selects each channel's block in
					// fbuffer1.
					arrayStartNum = 0;
					//7.Draw channel indivadual(Read Array Data for PictureBox) 
					for (i = 0; i <= 31; i++) {
						if (ChannelStatus[i] == 1) {
							//Draw Ch0 Data 
							PictureBox_DrawLines(pbxShow, ChannelColor[i], fbuffer1, SamplingAmount * arrayStartNum, SamplingAmount);
							arrayStartNum += 1;
						}
					}
					// Lets the Stop or Exit click run, which ends the loop. Exit has closed the
					// driver and disposed the form, so nothing is left to stop or draw.
					Application.DoEvents();
					if (IsDisposed) return;
				} else if (Status == 8) {
					MessageBox.Show("The Return Error Code = " + Status);
				}
			} while (!(Status == 8 || btnActive.Text != "Stop"));

			// Reached after a Stop click or a status of 8; the disposed-form return above skips
			// it.
			P180X.Card0_Stop();
		}

	}
}
