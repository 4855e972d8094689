/*
 * Drives two PCI-180X boards at once from one window, each with its own card type, input range,
 * jumper mode, up to three plotted channels, sampling rate and sample count. Load initialises the
 * driver and fills the combo boxes through their change handlers. Active runs GetChConfig to turn
 * the combo choices into per-channel enable and range arrays, starts both acquisitions with one
 * FunA_Start call and polls FunA_ReadStatus on the UI thread while updating two progress bars.
 * When polling ends, the interleaved raw buffers are split per channel, masked to 12 bits and
 * drawn with PictureBox_DrawLines; closing the form closes the driver.
 */
using System;
using System.Drawing;
using System.Threading;
using System.Windows.Forms;
using p180x_Ns;

namespace Function_A
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Board count reported by DriverInit; Load requires at least 2 and uses it to cap both
        /// board selectors at the last board index.
        /// </summary>
        private Int16 TotalBoard;
        private Int16 RetValue;
        /// <summary>
        /// ChScanNum0 and ChScanNum1 count the distinct channels GetChConfig enables per board;
        /// each multiplies the sample count to size the buffers and the transfer length passed to
        /// FunA_Start.
        /// </summary>
        private Int16 ChScanNum0;
        private Int16 ChScanNum1;
        /// <summary>
        /// Rate arguments for FunA_Start, computed as 8000 divided by the kHz box: 10 gives 800,
        /// and 3 gives 2666 after the Int16 cast truncates.
        /// </summary>
        private Int16 SamplingRate0;
        private Int16 SamplingRate1;
        /// <summary>
        /// fbuffer0 and fbuffer1 receive the raw interleaved samples of boards 0 and 1 from the
        /// driver; fbuffer2 and fbuffer3 hold the same samples regrouped per channel for drawing.
        /// All four are reallocated on every run.
        /// </summary>
        private Int16[] fbuffer0;
        private Int16[] fbuffer1;
        private Int16[] fbuffer2;
        private Int16[] fbuffer3;
        /// <summary>
        /// Full span in volts of each input range: row 0 serves card type items 0 and 1, row 1
        /// items 2 and 3 (hence SelectedIndex / 2), and the 12 columns follow the order of the
        /// range combo entries, e.g. row 1 column 1 is 1 for the -0.5 ~ +0.5 entry.
        /// </summary>
        private double[][] InputRangeTable = new double[][]
        {
            new double[] { 10, 5, 2.5, 1.25, 20, 10, 5, 2.5, 5, 2.5, 1.25, 0.625 },
            new double[] { 10, 1, 0.1, 0.01, 20, 2, 0.2, 0.02, 5, 0.5, 0.05, 0.005 }
        };
        private Int16 Priority;
        /// <summary>
        /// Expected run length in seconds per board, used as the 100% mark of its progress bar; the
        /// poll loop raises it to the elapsed time whenever acquisition runs longer.
        /// </summary>
        private float EstimateTime0;
        private float EstimateTime1;
        private DateTime StartTime;
        private TimeSpan TimeOffset;
        /// <summary>
        /// Indexed by channel number: ChannelStatus is 1 for a channel to scan, config holds its
        /// range code and ChannelColor its pen. Only the first 16 entries can be set, because the
        /// line boxes offer channels 0 to 15.
        /// </summary>
        private Int16[] ChannelStatus0 = new Int16[32];
        private Int16[] config0 = new Int16[32];
        private Int16[] ChannelStatus1 = new Int16[32];
        private Int16[] config1 = new Int16[32];
        private Pen[] ChannelColor0 = new Pen[32];
        private Pen[] ChannelColor1 = new Pen[32];

        public Form1()
        {
            InitializeComponent();
        }

        
        /// <summary>
        /// On a failed DriverInit the form closes and returns at once. Setting the card type
        /// indices fires cbxCardType_SelectedIndexChanged, the first time while card 1 still has no
        /// selection, which counts as below 2. Setting the JP1 indices fires the JP1 handlers,
        /// which fill the line boxes and already select channel 0 for red, so the red line settings
        /// after them keep that choice.
        /// </summary>
        private void Form1_Load(System.Object sender, System.EventArgs e)
        {
            if (P180X.DriverInit(out TotalBoard) != 0)
            {
                MessageBox.Show("PCI-180X INITIAL ERROR!!");
                Close();
                return;
            }
            else if (TotalBoard < 2)
            {
                MessageBox.Show("Please plug at least 2 PCI-180X !!");
                Close();
            }

            lblTotalBoard.Text = TotalBoard.ToString();
            // Both selectors are disabled in the designer, so they keep their designer values, 0
            // for board 0 and 1 for board 1, within these limits.
            nudActiveBoard0.Maximum = TotalBoard - 1;
            nudActiveBoard0.Minimum = 0;
            nudActiveBoard1.Maximum = TotalBoard - 1;
            nudActiveBoard1.Minimum = 0;
            cbxCardType0.SelectedIndex = 0;
            cbxCardType1.SelectedIndex = 0;
            cbxJP1Setting0.SelectedIndex = 0;
            cbxJP1Setting1.SelectedIndex = 0;
            cbxRedLine0.SelectedIndex = 1;
            cbxRedLine1.SelectedIndex = 1;
        }

        /// <summary>
        /// Plots DataNum samples of LineData starting at StartNum as a polyline across the whole
        /// width of Table, over a black centre line. Samples are treated as 12-bit codes with Y =
        /// Height / 4095 * (4095 - code), so 4095 lands at the top, 0 at the bottom and, in a
        /// 208-pixel box, 2048 at about y = 104. Drawing goes through CreateGraphics, so it is not
        /// kept when the box repaints.
        /// </summary>
        public void PictureBox_DrawLines(PictureBox Table, Pen LineColor, Int16[] LineData, Int32 StartNum, Int32 DataNum)
        {
            Graphics myGraphic;
            Int32 i;
            double ScalW;
            double ScalH;
            PointF pts1 = default(PointF);
            PointF pts2 = default(PointF);
            myGraphic = Table.CreateGraphics();
            pts1.X = 0;
            pts1.Y = Table.Height / 2;
            pts2.X = Table.Width;
            pts2.Y = Table.Height / 2;
            myGraphic.DrawLine(Pens.Black, pts1.X, pts1.Y, pts2.X, pts2.Y);

            // X step per sample: 540 pixels over 500 samples gives 1.08 pixels, and the last
            // sample sits one step short of the right edge.
            ScalW = Table.Width / (double)DataNum;
            ScalH = Table.Height / 4095.0;

            pts1.X = 0;
            pts1.Y = (Single)((ScalH) * (4095 - LineData[StartNum]));
            // Each pass joins the previous point to the next, so DataNum samples make DataNum - 1
            // segments; with DataNum of 1 only the centre line is drawn.
            for (i = 1; i <= (DataNum - 1); i++)
            {
                pts2.X = (Single)((ScalW) * i);
                pts2.Y = (Single)((ScalH) * (4095 - LineData[i + StartNum]));
                myGraphic.DrawLine(LineColor, pts1.X, pts1.Y, pts2.X, pts2.Y);
                pts1 = pts2;
            }
            myGraphic.Dispose();

        }

        /// <summary>
        /// Shared by both card type boxes, so a change on either rebuilds both range lists and
        /// resets both selections to item 0. Card type items 0 and 1 get the first list and items 2
        /// and 3 the second; the entries must stay in the column order of InputRangeTable, which
        /// btnActive_Click indexes with this selection.
        /// </summary>
        private void cbxCardType_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            cbxInputRange0.Items.Clear();
            cbxInputRange1.Items.Clear();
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

            if (cbxCardType1.SelectedIndex < 2)
            {
                cbxInputRange1.Items.Add("    -5 ~ +5");
                cbxInputRange1.Items.Add("  -2.5 ~ +2.5");
                cbxInputRange1.Items.Add(" -1.25 ~ +1.25");
                cbxInputRange1.Items.Add("-0.625 ~ +0.625");
                cbxInputRange1.Items.Add("   -10 ~ +10");
                cbxInputRange1.Items.Add("    -5 ~ +5");
                cbxInputRange1.Items.Add("  -2.5 ~ +2.5");
                cbxInputRange1.Items.Add(" -1.25 ~ +1.25");
                cbxInputRange1.Items.Add("     0 ~ +5");
                cbxInputRange1.Items.Add("     0 ~ +2.5");
                cbxInputRange1.Items.Add("     0 ~ +1.25");
                cbxInputRange1.Items.Add("     0 ~ +0.625");
            }
            else
            {
                cbxInputRange1.Items.Add("    -5 ~ +5");
                cbxInputRange1.Items.Add("  -0.5 ~ +0.5");
                cbxInputRange1.Items.Add(" -0.05 ~ +0.05");
                cbxInputRange1.Items.Add("-0.005 ~ +0.005");
                cbxInputRange1.Items.Add("   -10 ~ +10");
                cbxInputRange1.Items.Add("    -1 ~ +1");
                cbxInputRange1.Items.Add("  -0.1 ~ +0.1");
                cbxInputRange1.Items.Add(" -0.01 ~ +0.01");
                cbxInputRange1.Items.Add("     0 ~ +5");
                cbxInputRange1.Items.Add("     0 ~ 0.5");
                cbxInputRange1.Items.Add("     0 ~ 0.05");
                cbxInputRange1.Items.Add("     0 ~ 0.005");
            }

            cbxInputRange0.SelectedIndex = 0;
            cbxInputRange1.SelectedIndex = 0;
        }

        /// <summary>
        /// JP1 item 0 lists channels 0 to 15 and item 1 channels 0 to 7, from the bound 15 - 8 *
        /// index. Every line box gets EMPTY first, so item n means channel n - 1; red is set to
        /// channel 0 and the other two to EMPTY.
        /// </summary>
        private void cbxJP1Setting0_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            Int16 i;
            cbxRedLine0.Items.Clear();
            cbxBlueLine0.Items.Clear();
            cbxGreenLine0.Items.Clear();
            cbxRedLine0.Items.Add("EMPTY");
            cbxBlueLine0.Items.Add("EMPTY");
            cbxGreenLine0.Items.Add("EMPTY");
            for (i = 0; i <= 15 - (8 * cbxJP1Setting0.SelectedIndex); i++)
            {
                cbxRedLine0.Items.Add("Channel  " + i.ToString());
                cbxBlueLine0.Items.Add("Channel  " + i.ToString());
                cbxGreenLine0.Items.Add("Channel  " + i.ToString());
            }
            cbxRedLine0.SelectedIndex = 1;
            cbxBlueLine0.SelectedIndex = 0;
            cbxGreenLine0.SelectedIndex = 0;
        }

        /// <summary>
        /// Same as cbxJP1Setting0_SelectedIndexChanged, for the board 1 boxes.
        /// </summary>
        private void cbxJP1Setting1_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            Int16 i;
            cbxRedLine1.Items.Clear();
            cbxBlueLine1.Items.Clear();
            cbxGreenLine1.Items.Clear();
            cbxRedLine1.Items.Add("EMPTY");
            cbxBlueLine1.Items.Add("EMPTY");
            cbxGreenLine1.Items.Add("EMPTY");
            for (i = 0; i <= 15 - (8 * cbxJP1Setting1.SelectedIndex); i++)
            {
                cbxRedLine1.Items.Add("Channel  " + i.ToString());
                cbxBlueLine1.Items.Add("Channel  " + i.ToString());
                cbxGreenLine1.Items.Add("Channel  " + i.ToString());
            }
            cbxRedLine1.SelectedIndex = 1;
            cbxBlueLine1.SelectedIndex = 0;
            cbxGreenLine1.SelectedIndex = 0;
        }

        /// <summary>
        /// Rebuilds the scan tables from the combo boxes on every run; the zeroing first is needed
        /// because a channel left set by a previous run would still be scanned and counted.
        /// ChannelColor is not cleared, but only entries whose status is 1 are read.
        /// </summary>
        public void GetChConfig()
        {
            Int16 i;
            for (i = 0; i <= 31; i++)
            {
                ChannelStatus0[i] = 0;
                config0[i] = 0;
                ChannelStatus1[i] = 0;
                config1[i] = 0;
            }
            ChScanNum0 = 0;
            ChScanNum1 = 0;

            // Range code sent to the driver: the range item index, plus 16 for card type items 2
            // and 3. For example card item 3 with range item 4 gives 4 + 1 * 16 = 20.
            Int16 selectInputRange0 = (Int16)(cbxInputRange0.SelectedIndex + ((cbxCardType0.SelectedIndex / 2) * 16));
            if (cbxRedLine0.SelectedIndex > 0)
            {
                // Item 0 is "EMPTY", so item n selects channel n - 1. A channel already picked in
                // an earlier box is scanned and counted once.
                ChannelStatus0[(cbxRedLine0.SelectedIndex - 1)] = 1;
                config0[(cbxRedLine0.SelectedIndex - 1)] = selectInputRange0;
                ChannelColor0[(cbxRedLine0.SelectedIndex - 1)] = Pens.Red;
                ChScanNum0++;
            }
            // When blue names the same channel as red, the earlier box wins and the channel keeps
            // its red pen.
            if (cbxBlueLine0.SelectedIndex > 0 && ChannelStatus0[(cbxBlueLine0.SelectedIndex - 1)] == 0)
            {
                ChannelStatus0[(cbxBlueLine0.SelectedIndex - 1)] = 1;
                config0[(cbxBlueLine0.SelectedIndex - 1)] = selectInputRange0;
                ChannelColor0[(cbxBlueLine0.SelectedIndex - 1)] = Pens.Blue;
                ChScanNum0++;
            }
            if (cbxGreenLine0.SelectedIndex > 0 && ChannelStatus0[(cbxGreenLine0.SelectedIndex - 1)] == 0)
            {
                ChannelStatus0[(cbxGreenLine0.SelectedIndex - 1)] = 1;
                config0[(cbxGreenLine0.SelectedIndex - 1)] = selectInputRange0;
                ChannelColor0[(cbxGreenLine0.SelectedIndex - 1)] = Pens.DarkGreen;
                ChScanNum0++;
            }

            // Board 1 gets the same treatment with its own boxes and arrays.
            Int16 selectInputRange1 = (Int16)(cbxInputRange1.SelectedIndex + ((cbxCardType1.SelectedIndex / 2) * 16));
            if (cbxRedLine1.SelectedIndex > 0)
            {
                ChannelStatus1[(cbxRedLine1.SelectedIndex - 1)] = 1;
                config1[(cbxRedLine1.SelectedIndex - 1)] = selectInputRange1;
                ChannelColor1[(cbxRedLine1.SelectedIndex - 1)] = Pens.Red;
                ChScanNum1++;
            }
            if (cbxBlueLine1.SelectedIndex > 0 && ChannelStatus1[(cbxBlueLine1.SelectedIndex - 1)] == 0)
            {
                ChannelStatus1[(cbxBlueLine1.SelectedIndex - 1)] = 1;
                config1[(cbxBlueLine1.SelectedIndex - 1)] = selectInputRange1;
                ChannelColor1[(cbxBlueLine1.SelectedIndex - 1)] = Pens.Blue;
                ChScanNum1++;
            }
            if (cbxGreenLine1.SelectedIndex > 0 && ChannelStatus1[(cbxGreenLine1.SelectedIndex - 1)] == 0)
            {
                ChannelStatus1[(cbxGreenLine1.SelectedIndex - 1)] = 1;
                config1[(cbxGreenLine1.SelectedIndex - 1)] = selectInputRange1;
                ChannelColor1[(cbxGreenLine1.SelectedIndex - 1)] = Pens.DarkGreen;
                ChScanNum1++;
            }
        }

        /// <summary>
        /// Releases the driver however the form is closed, including through the Exit button.
        /// </summary>
        private void Form1_FormClosed(System.Object sender, System.Windows.Forms.FormClosedEventArgs e)
        {
            P180X.DriverClose();
        }

        private void btnExit_Click(System.Object sender, System.EventArgs e)
        {
            this.Close();
        }

        /// <summary>
        /// The button text holds the run state. A click while it reads Active starts a run; a click
        /// while it reads Stop, which can only be handled through the Application.DoEvents calls
        /// inside the poll loop below, just sets the text back and returns, and the loop then sees
        /// the text and ends the run.
        /// </summary>
        private void btnActive_Click(System.Object sender, System.EventArgs e)
        {
            if (btnActive.Text == "Active")
                btnActive.Text = "Stop";
            else
            {
                btnActive.Text = "Active";
                return;
            }
            // The help text box sits over pbxShow0 at the same place and size, so it is hidden for
            // good on the first run; DoEvents lets the area repaint before the blocking work.
            txbConnectInfo.Visible = false;
            Application.DoEvents();

            Int32 Index;
            Int32 j;
            GetChConfig();
            if (ChScanNum0 == 0)
            {
                MessageBox.Show("Please set active board 0 at least 1 scanning channel");
                btnActive.Text = "Active";
                return;
            }
            if (ChScanNum1 == 0)
            {
                MessageBox.Show("Please set active board 1 at least 1 scanning channel");
                btnActive.Text = "Active";
                return;
            }
            // Axis labels: half the table span is the top of the bipolar ranges, items 0 to 7. For
            // items 8 to 11, index / 8 is 1 and the shift doubles it back to the full span, as
            // those ranges start at 0. Example: row 0 item 1 gives 5 / 2 = 2.5, shown as 2.5 V
            // over -2.5 V; item 8 gives 5 / 2 * 2 = 5 V over 0V.
            lblBoardVUp0.Text = ((InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2) * (1 << (cbxInputRange0.SelectedIndex / 8))).ToString() + " V";
            if (cbxInputRange0.SelectedIndex < 8)
            {
                lblBoardVDown0.Text = ((InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2) * (1 << (cbxInputRange0.SelectedIndex / 8)) * (-1)).ToString() + " V";
                lblVcenter0.Text = "0V";
            }
            else
            {
                lblBoardVDown0.Text = "0V";
                lblVcenter0.Text = "";
            }

            lblBoardVUp1.Text = ((InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2) * (1 << (cbxInputRange1.SelectedIndex / 8))).ToString() + " V";
            if (cbxInputRange1.SelectedIndex < 8)
            {
                lblBoardVDown1.Text = ((InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2) * (1 << (cbxInputRange1.SelectedIndex / 8)) * (-1)).ToString() + " V";
                lblVcenter1.Text = "0V";
            }
            else
            {
                lblBoardVDown1.Text = "0V";
                lblVcenter1.Text = "";
            }
            // Each raw buffer holds the sample count times the scanned channels, e.g. 500 samples
            // on 2 channels gives 1000 entries; the regrouped buffers have the same size.
            fbuffer0 = new Int16[(Int32)((nudSamplingAmount0.Value) * ChScanNum0)];
            fbuffer1 = new Int16[(Int32)((nudSamplingAmount1.Value) * ChScanNum1)];
            fbuffer2 = new Int16[(Int32)((nudSamplingAmount0.Value) * ChScanNum0)];
            fbuffer3 = new Int16[(Int32)((nudSamplingAmount1.Value) * ChScanNum1)];
            // Both boards are activated before the run starts; if either call fails the run is
            // abandoned and the button reset.
            RetValue = P180X.ActiveBoard((Int16)nudActiveBoard0.Value);
            if (RetValue != 0)
            {
                MessageBox.Show("Can't active" + nudActiveBoard0.Value);
                btnActive.Text = "Active";
                return;
            }
            RetValue = P180X.ActiveBoard((Int16)nudActiveBoard1.Value);
            if (RetValue != 0)
            {
                MessageBox.Show("Can't active" + nudActiveBoard1.Value);
                btnActive.Text = "Active";
                return;
            }
            pgbPercent0.Value = 0;
            lblPercent0.Text = "0%";
            pgbPercent1.Value = 0;
            lblPercent1.Text = "0%";
            pgbPercent0.Visible = true;
            lblPercent0.Visible = true;
            pgbPercent1.Visible = true;
            lblPercent1.Visible = true;
            Application.DoEvents();

            // Rate arguments and expected durations: 500 samples on 2 channels at 10 kHz give a
            // divisor of 8000 / 10 = 800 and an estimate of 1000 / 10000 = 0.1 s.
            SamplingRate0 = (Int16)(8000 / nudSamplingRate0.Value);
            EstimateTime0 = (float)nudSamplingAmount0.Value * ChScanNum0 / ((float)nudSamplingRate0.Value * 1000);
            SamplingRate1 = (Int16)(8000 / nudSamplingRate1.Value);
            EstimateTime1 = (float)nudSamplingAmount1.Value * ChScanNum1 / ((float)nudSamplingRate1.Value * 1000);
            Priority = 2;  // It is an example, you can try other value
            RetValue = P180X.FunA_Start(SamplingRate0, ChannelStatus0, config0, fbuffer0, (Int32)(nudSamplingAmount0.Value * ChScanNum0), SamplingRate1, ChannelStatus1, config1, fbuffer1, (Int32)(nudSamplingAmount1.Value * ChScanNum1), Priority);
            if (RetValue != 0)
            {
                MessageBox.Show("The Return Error Code = " + RetValue);
                pgbPercent0.Visible = false;
                lblPercent0.Visible = false;
                pgbPercent1.Visible = false;
                lblPercent1.Visible = false;
                btnActive.Text = "Active";
                return;
            }
            StartTime = DateTime.Now;
            // Polls the driver about every half second on the UI thread. Raising each estimate to
            // the elapsed time keeps the percentage at 100 or below, as ProgressBar rejects values
            // above its Maximum. The loop ends when the status reads 0x80 or the button text is no
            // longer Stop.
            do
            {
                RetValue = P180X.FunA_ReadStatus();
                TimeOffset = DateTime.Now.Subtract(StartTime);
                if (TimeOffset.TotalSeconds > EstimateTime0)
                {
                    EstimateTime0 = (float)TimeOffset.TotalSeconds;
                }
                if (TimeOffset.TotalSeconds > EstimateTime1)
                {
                    EstimateTime1 = (float)TimeOffset.TotalSeconds;
                }

                pgbPercent0.Value = (Int32)(TimeOffset.TotalSeconds / EstimateTime0 * 100);
                lblPercent0.Text = (pgbPercent0.Value).ToString() + "%";
                pgbPercent1.Value = (Int32)(TimeOffset.TotalSeconds / EstimateTime1 * 100);
                lblPercent1.Text = (pgbPercent1.Value).ToString() + "%";
                Application.DoEvents();
                // Exit has closed the driver and disposed the form, so nothing is left to stop or
                // draw.
                if (IsDisposed) return;

                // The thread sleeps between DoEvents calls, so clicks are handled only about every
                // half second.
                Thread.Sleep(500);
            } while (!((RetValue == 0x80) | (btnActive.Text != "Stop")));

            // Runs on normal completion and after a Stop click alike; any buffer entry not written
            // stays at the zero the array started with.
            P180X.FunA_Stop();
            pgbPercent0.Visible = false;
            lblPercent0.Visible = false;
            pgbPercent1.Visible = false;
            lblPercent1.Visible = false;
            Application.DoEvents();

            // Raw data is interleaved by scan: slot Index of scan j sits at Index + j *
            // ChScanNum0. It is copied to block Index, position j, and masked to its low 12 bits
            // to match the 0 to 4095 scale of PictureBox_DrawLines. With 2 channels and 500
            // samples, raw entry 5 (slot 1, scan 2) goes to fbuffer2[502].
            for (Index = 0; Index <= ChScanNum0 - 1; Index++)
            {
                for (j = 0; j <= nudSamplingAmount0.Value - 1; j++)
                {
                    fbuffer2[Index * (Int32)nudSamplingAmount0.Value + j] = (Int16)(fbuffer0[Index + j * ChScanNum0] & 0xFFF);
                }
            }
            for (Index = 0; Index <= ChScanNum1 - 1; Index++)
            {
                for (j = 0; j <= nudSamplingAmount1.Value - 1; j++)
                {
                    fbuffer3[Index * (Int32)nudSamplingAmount1.Value + j] = (Int16)(fbuffer1[Index + j * ChScanNum1] & 0xFFF);
                }
            }

            // Clears the picture, then draws block j with the pen of the j-th enabled channel in
            // ascending channel number, so the blocks are taken to be in ascending channel order.
            using (Graphics gh = pbxShow0.CreateGraphics()) gh.Clear(pbxShow0.BackColor);
            j = 0;
            for (Index = 0; Index <= 31; Index++)
            {
                if (ChannelStatus0[Index] == 1)
                {
                    PictureBox_DrawLines(pbxShow0, ChannelColor0[Index], fbuffer2, (Int32)nudSamplingAmount0.Value * j, (Int32)nudSamplingAmount0.Value);
                    j++;
                }
            }
            // Same drawing for board 1.
            using (Graphics gh1 = pbxShow1.CreateGraphics()) gh1.Clear(pbxShow1.BackColor);
            j = 0;
            for (Index = 0; Index <= 31; Index++)
            {
                if (ChannelStatus1[Index] == 1)
                {
                    PictureBox_DrawLines(pbxShow1, ChannelColor1[Index], fbuffer3, (Int32)nudSamplingAmount1.Value * j, (Int32)nudSamplingAmount1.Value);
                    j++;
                }
            }
            Application.DoEvents();
            // Restores the button so the next click starts a new run.
            btnActive.Text = "Active";
        }
    }
}
