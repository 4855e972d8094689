/*
 * Drives one or two PCI-180X boards through the p180x_Ns.P180X driver and plots what they capture.
 * Load initializes the driver and picks default settings, and the combo box handlers rebuild the
 * input range and channel lists to match them. The Active button runs one scan per enabled board
 * in turn: ClearScan, then AddToScan and SaveScan for each chosen channel, then StartScan, then
 * ReadScanStatus polled until done or stopped, then StopMagicScan, then the plot. Both board
 * passes share the scratch fields below, so each pass reloads them from its own controls before
 * use.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace MagicScan
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Board count written by DriverInit in Form1_Load; it also sets the upper limit of both
        /// ActiveBoard spin boxes.
        /// </summary>
        short TotalBoard;
        /// <summary>
        /// Each pass resets this from ClearScan and adds each AddToScan and SaveScan result to it,
        /// so one non-zero total is the only error shown for the setup calls.
        /// </summary>
        short RetValue;
        /// <summary>
        /// Capture buffer for the first group, made of back-to-back blocks of nudSamplingAmount0
        /// values, one block per scanned channel, in red, blue, green order.
        /// </summary>
        short[] fbuffer0;
        short[] fbuffer1;
        short channel;
        /// <summary>
        /// Counts the channels added to the current board 0 scan, and is also the index of the next
        /// free block in fbuffer0.
        /// </summary>
        short ChScanNum0;
        short ChScanNum1;
        /// <summary>
        /// SamplingRate through AlarmType are scratch values shared by both board passes and are
        /// overwritten each time btnActive_Click runs.
        /// </summary>
        short SamplingRate;
        short config;
        short Status;
        short Average;
        /// <summary>
        /// Passed to StartScan; no code here assigns anything but 0.
        /// </summary>
        short Priority = 0;
        /// <summary>
        /// ReadScanStatus also writes LowAlarm and HighAlarm, so after polling they no longer hold
        /// the spin box values.
        /// </summary>
        short LowAlarm;
        short HighAlarm;
        short AlarmType;
        /// <summary>
        /// Row is the card type index / 2, so the first two card types use row 0 and the last two
        /// use row 1. Column is the input range index. Half an entry gives the top axis label; for
        /// columns 8 to 11 the halved value is doubled again. Example: row 0, column 8 is 5, and 5
        /// / 2 * 2 gives the label "5 V".
        /// </summary>
        double[][] InputRangeTable = new double[2][] {
            new double[12] {10.0,5.0,2.5,1.25,20.0,10.0,5.0,2.5,5,  2.5,1.25,0.625},
            new double[12] {10.0,1.0,0.1,0.01,20.0,2.0,0.2,0.02,5.0,0.5,0.05,0.005}
        };
        public Form1()
        {
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            // A non-zero return from DriverInit counts as failure; the form closes and return
            // skips the remaining setup.
            if (p180x_Ns.P180X.DriverInit(out TotalBoard) != 0)
            {
                MessageBox.Show("PCI-180X INITIAL ERROR!!");
                Close();
                return;
            }
            // With one board the second group stays disabled. Otherwise the second group is
            // enabled and set to board 1, so by default the two groups name different boards.
            if (TotalBoard == 1)
            {
                GroupBox1.Enabled = false;
                ckbBoardEnable1.Enabled = false;
            }
            else
            {
                ckbBoardEnable1.Checked = true;
                nudActiveBoard1.Value = 1;
            }
            lblTotalBoard.Text = TotalBoard.ToString();
            // With one board, both spin boxes are limited to board 0.
            nudActiveBoard0.Maximum = TotalBoard - 1;
            nudActiveBoard0.Minimum = 0;
            nudActiveBoard1.Maximum = TotalBoard - 1;
            nudActiveBoard1.Minimum = 0;

            // Setting these indexes raises the SelectedIndexChanged handlers, which fill the input
            // range and channel lists. The channel lists must be filled before the red line
            // indexes below are set.
            cbxCardType0.SelectedIndex = 0;
            cbxCardType1.SelectedIndex = 0;
            cbxJP1Setting0.SelectedIndex = 0;
            cbxJP1Setting1.SelectedIndex = 0;
            cbxRedLine0.SelectedIndex = 1;
            cbxRedLine1.SelectedIndex = 1;
            cbxAlarmType0.SelectedIndex = 0;
            cbxAlarmType1.SelectedIndex = 0;
        }

        /// <summary>
        /// Releases the driver however the form closes, including through Exit.
        /// </summary>
        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            p180x_Ns.P180X.DriverClose();
        }

        private void btnExit_Click(object sender, EventArgs e)
        {
            this.Close();
        }
        /// <summary>
        /// Draws a black center line, then joins DataNum samples that start at LineData[StartNum].
        /// Points are spaced evenly across the width, and values 0 to 4095 are flipped so 4095 sits
        /// at the top. The caller must make sure StartNum + DataNum - 1 is inside LineData. When
        /// DataNum is 1 only the center line is drawn.
        /// </summary>
        public void PictureBox_DrawLines(PictureBox Table, Pen LineColor, short[] LineData, int StartNum, int DataNum)
        {
            Graphics graphics = Table.CreateGraphics();
            PointF p1 = new PointF();
            PointF p2 = new PointF();

            p1.X = 0;
            p1.Y = Table.Height / 2;
            p2.X = Table.Width;
            p2.Y = Table.Height / 2;
            graphics.DrawLine(Pens.Black, p1.X, p1.Y, p2.X, p2.Y);

            // Example: a width of 540 and DataNum of 200 gives 2.7 pixels per sample.
            double Xratio = (double)Table.Width / DataNum;
            double Yratio = (double)Table.Height / 4095;

            p1.X = 0;
            // Example: with a height of 182, a value of 4095 maps to y 0 and a value of 0 maps to
            // y 182.
            p1.Y = (float)(Yratio * (4095 - LineData[StartNum]));

            for (int i = 1; i <= DataNum - 1; i++)
            {
                p2.X = (float)(Xratio * i);
                p2.Y = (float)(Yratio * (4095 - LineData[i + StartNum]));
                graphics.DrawLine(LineColor, p1.X, p1.Y, p2.X, p2.Y);
                p1 = p2;
            }
            graphics.Dispose();
        }

        /// <summary>
        /// Both card type combos share this handler. It rebuilds both range lists at once, so
        /// changing either card type resets both range selections to index 0.
        /// </summary>
        private void cbxCardType_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxInputRange0.Items.Clear();
            cbxInputRange1.Items.Clear();
            // An index below 2 selects the same list family as InputRangeTable row 0, because the
            // table uses index / 2.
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
        /// Item 0 "EMPTY" means the line is not scanned, so the channel number is the item index
        /// minus 1. Single-End (index 0) lists channels 0 to 15, and Differential (index 1) lists
        /// channels 0 to 7.
        /// </summary>
        private void cbxJP1Setting0_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxRedLine0.Items.Clear();
            cbxBlueLine0.Items.Clear();
            cbxGreenLine0.Items.Clear();

            cbxRedLine0.Items.Add("EMPTY");
            cbxBlueLine0.Items.Add("EMPTY");
            cbxGreenLine0.Items.Add("EMPTY");
            for (int i = 0; i <= 15 - (8 * cbxJP1Setting0.SelectedIndex); i++)
            {
                cbxRedLine0.Items.Add("Channel  " + i.ToString());
                cbxBlueLine0.Items.Add("Channel  " + i.ToString());
                cbxGreenLine0.Items.Add("Channel  " + i.ToString());
            }
            // The red line defaults to Channel 0 and the other two lines to EMPTY, so one channel
            // is always scanned unless the user changes it.
            cbxRedLine0.SelectedIndex = 1;
            cbxBlueLine0.SelectedIndex = 0;
            cbxGreenLine0.SelectedIndex = 0;
        }

        private void cbxJP1Setting1_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxRedLine1.Items.Clear();
            cbxBlueLine1.Items.Clear();
            cbxGreenLine1.Items.Clear();

            cbxRedLine1.Items.Add("EMPTY");
            cbxBlueLine1.Items.Add("EMPTY");
            cbxGreenLine1.Items.Add("EMPTY");
            for (int i = 0; i <= 15 - (8 * cbxJP1Setting1.SelectedIndex); i++)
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
        /// Both advanced checkboxes share this handler, so it re-syncs both panels each time either
        /// one changes.
        /// </summary>
        private void cbxAdvancedSetting_CheckedChanged(object sender, EventArgs e)
        {
            if (cbxAdvancedSetting0.Checked)
            {
                plAdvancedSetting0.Visible = true;
            }
            else
            {
                plAdvancedSetting0.Visible = false;
            }

            if (cbxAdvancedSetting1.Checked)
            {
                plAdvancedSetting1.Visible = true;
            }
            else
            {
                plAdvancedSetting1.Visible = false;
            }
        }

        /// <summary>
        /// Enabling or disabling the group turns all of the second board's controls on or off
        /// together; Active reads the checkbox itself.
        /// </summary>
        private void ckbBoardEnable1_CheckedChanged(object sender, EventArgs e)
        {
            if (ckbBoardEnable1.Checked)
            {
                GroupBox1.Enabled = true;
            }
            else
            {
                GroupBox1.Enabled = false;
            }
        }

        /// <summary>
        /// The button text is the run state. Clicking while it reads "Stop" only sets it back to
        /// "Active" and returns. The polling loop below, which keeps running inside the earlier
        /// call through DoEvents, sees the change and ends.
        /// </summary>
        private void btnActive_Click(object sender, EventArgs e)
        {
            if (btnActive.Text == "Active")
            {
                btnActive.Text = "Stop";
            }
            else
            {
                btnActive.Text = "Active";
                return;
            }
            // The instruction text box covers pbxShow0 exactly, so it is hidden before the first
            // plot.
            txbConnectInfo.Visible = false;
            Application.DoEvents();
            int i;
            int channelNumMax = 3;
            // Room for up to three channel blocks; for example, 200 samples gives 600 shorts.
            fbuffer0 = new short[(int)nudSamplingAmount0.Value * channelNumMax];
            fbuffer1 = new short[(int)nudSamplingAmount1.Value * channelNumMax];

            if (ckbBoardEnable1.Checked)
            {
                // The two groups may not drive the same board number in one run.
                if (nudActiveBoard0.Value == nudActiveBoard1.Value)
                {
                    MessageBox.Show("Please active different board at the same time");
                    btnActive.Text = "Active";
                    return;
                }
            }
            RetValue = p180x_Ns.P180X.ActiveBoard((short)nudActiveBoard0.Value);
            if (RetValue != 0)
            {
                MessageBox.Show("Can't active" + nudActiveBoard0.Value.ToString());
                btnActive.Text = "Active";
                return;
            }
            else
            {
                // Example: card index 0 with range index 4 reads 20.0 from the table, giving "10
                // V" on top and "-10 V" at the bottom. Card index 2 with range index 9 reads 0.5,
                // and 0.5 / 2 * 2 gives "0.5 V" with "0V" at the bottom.
                lblBoard0VUp.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2 * (1 << (cbxInputRange0.SelectedIndex / 8))).ToString() + " V";
                if (cbxInputRange0.SelectedIndex < 8)
                {
                    lblBoard0VDown.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2 * (1 << (cbxInputRange0.SelectedIndex / 8)) * (-1)).ToString() + " V";
                    lblVcenter0.Text = "0V";
                }
                else
                {
                    lblBoard0VDown.Text = "0V";
                    lblVcenter0.Text = "";
                }
                // Clears any scan list left from an earlier pass before channels are added.
                RetValue = p180x_Ns.P180X.ClearScan();
                // Range index plus 16 for the second card family. Example: card index 3 with range
                // index 5 gives 5 + 1 * 16 = 21.
                config = (short)(cbxInputRange0.SelectedIndex + (cbxCardType0.SelectedIndex / 2) * 16);
                LowAlarm = (short)nudLowAlarm0.Value;
                HighAlarm = (short)nudHighAlarm0.Value;
                AlarmType = (short)cbxAlarmType0.SelectedIndex;
                Average = (short)nudAverage0.Value;
                ChScanNum0 = 0;
                if (cbxRedLine0.SelectedIndex != 0)
                {
                    channel = (short)(cbxRedLine0.SelectedIndex - 1);
                    RetValue += p180x_Ns.P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
                    // Passes a reference to the first element of this channel's block, which is at
                    // offset SamplingAmount * ChScanNum0.
                    RetValue += p180x_Ns.P180X.SaveScan(ChScanNum0, out fbuffer0[(int)nudSamplingAmount0.Value * ChScanNum0]);
                    ChScanNum0++;
                }
                if (cbxBlueLine0.SelectedIndex != 0)
                {
                    channel = (short)(cbxBlueLine0.SelectedIndex - 1);
                    RetValue += p180x_Ns.P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
                    RetValue += p180x_Ns.P180X.SaveScan(ChScanNum0, out fbuffer0[(int)nudSamplingAmount0.Value * ChScanNum0]);
                    ChScanNum0++;
                }
                if (cbxGreenLine0.SelectedIndex != 0)
                {
                    channel = (short)(cbxGreenLine0.SelectedIndex - 1);
                    RetValue += p180x_Ns.P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
                    RetValue += p180x_Ns.P180X.SaveScan(ChScanNum0, out fbuffer0[(int)nudSamplingAmount0.Value * ChScanNum0]);
                    ChScanNum0++;
                }
                // Without a channel the run ends here. A non-zero setup code is only shown, and
                // the scan still starts.
                if (ChScanNum0 == 0)
                {
                    MessageBox.Show("Please set active board 0 at least 1 scanning channel");
                    btnActive.Text = "Active";
                    return;
                }
                else if (RetValue != 0)
                {
                    MessageBox.Show("The Return Error Code = " + RetValue.ToString());
                }
                // Decimal division truncated by the cast: a rate of 100 gives 80, and a rate of 3
                // gives 2666.
                SamplingRate = (short)(8000 / nudSamplingRate0.Value);
                RetValue = p180x_Ns.P180X.StartScan(SamplingRate, (int)nudSamplingAmount0.Value, Priority);
                if (RetValue != 0)
                {
                    MessageBox.Show("The Return Error Code = " + RetValue.ToString());
                }
                // Polls every 10 ms and pumps messages so Stop and Exit stay responsive. The loop
                // ends when Status reaches 1 or more, or when the button no longer reads "Stop".
                do
                {
                    p180x_Ns.P180X.ReadScanStatus(out Status, out LowAlarm, out HighAlarm);
                    System.Threading.Thread.Sleep(10);
                    Application.DoEvents();
                    // Exit has closed the driver and disposed the form, so nothing is left to
                    // stop or draw.
                    if (IsDisposed) return;
                } while ((Status < 1) && (btnActive.Text == "Stop"));
                // Runs whether the scan finished or was stopped.
                p180x_Ns.P180X.StopMagicScan();

                using (Graphics graphics0 = pbxShow0.CreateGraphics()) graphics0.Clear(pbxShow0.BackColor);
                // Counts the blocks already drawn. The lines are tested in the same order, with
                // the same conditions, as the SaveScan calls, so each color reads its own block.
                i = 0;

                if (cbxRedLine0.SelectedIndex != 0)
                {
                    // Plots SamplingAmount / Average points per channel, truncated; for example,
                    // 200 samples with Average 3 draws 66 points. Average is at least 1 because of
                    // the spin box minimum.
                    PictureBox_DrawLines(pbxShow0, Pens.Red, fbuffer0, (int)(nudSamplingAmount0.Value * i), (int)(nudSamplingAmount0.Value / Average));

                    i++;
                }
                if (cbxBlueLine0.SelectedIndex != 0)
                {
                    PictureBox_DrawLines(pbxShow0, Pens.Blue, fbuffer0, (int)(nudSamplingAmount0.Value * i), (int)(nudSamplingAmount0.Value / Average));

                    i++;
                }
                if (cbxGreenLine0.SelectedIndex != 0)
                {
                    PictureBox_DrawLines(pbxShow0, Pens.Teal, fbuffer0, (int)(nudSamplingAmount0.Value * i), (int)(nudSamplingAmount0.Value / Average));
                }
            }
            // The second board runs only after the first has finished. If Stop was pressed during
            // the first pass, this loop polls once and then ends.
            if (ckbBoardEnable1.Checked)
            {
                RetValue = p180x_Ns.P180X.ActiveBoard((short)nudActiveBoard1.Value);
                if (RetValue != 0)
                {
                    // A failure here is only reported; control falls through to reset the button.
                    MessageBox.Show("Can't active" + nudActiveBoard1.Value.ToString());
                }
                else
                {
                    lblBoard1VUp.Text = (InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8))).ToString() + " V";
                    if (cbxInputRange1.SelectedIndex < 8)
                    {
                        lblBoard1VDown.Text = (InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8)) * (-1)).ToString() + " V";
                        lblVcenter1.Text = "0V";
                    }
                    else
                    {
                        lblBoard1VDown.Text = "0V";
                        lblVcenter1.Text = "";
                    }
                    RetValue = p180x_Ns.P180X.ClearScan();
                    config = (short)(cbxInputRange1.SelectedIndex + (cbxCardType1.SelectedIndex / 2) * 16);
                    LowAlarm = (short)nudLowAlarm1.Value;
                    HighAlarm = (short)nudHighAlarm1.Value;
                    AlarmType = (short)cbxAlarmType1.SelectedIndex;
                    Average = (short)nudAverage1.Value;
                    ChScanNum1 = 0;
                    if (cbxRedLine1.SelectedIndex != 0)
                    {
                        channel = (short)(cbxRedLine1.SelectedIndex - 1);
                        RetValue += p180x_Ns.P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
                        RetValue += p180x_Ns.P180X.SaveScan(ChScanNum1, out fbuffer1[(int)nudSamplingAmount1.Value * ChScanNum1]);
                        ChScanNum1++;
                    }
                    if (cbxBlueLine1.SelectedIndex != 0)
                    {
                        channel = (short)(cbxBlueLine1.SelectedIndex - 1);
                        RetValue += p180x_Ns.P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
                        RetValue += p180x_Ns.P180X.SaveScan(ChScanNum1, out fbuffer1[(int)nudSamplingAmount1.Value * ChScanNum1]);
                        ChScanNum1++;
                    }
                    if (cbxGreenLine1.SelectedIndex != 0)
                    {
                        channel = (short)(cbxGreenLine1.SelectedIndex - 1);
                        RetValue += p180x_Ns.P180X.AddToScan(channel, config, Average, LowAlarm, HighAlarm, AlarmType);
                        RetValue += p180x_Ns.P180X.SaveScan(ChScanNum1, out fbuffer1[(int)nudSamplingAmount1.Value * ChScanNum1]);
                        ChScanNum1++;
                    }
                    if (ChScanNum1 == 0)
                    {
                        MessageBox.Show("Please set active board 1 at least 1 scanning channel");
                        btnActive.Text = "Active";
                        return;
                    }
                    else if (RetValue != 0)
                    {
                        MessageBox.Show("The Return Error Code = " + RetValue.ToString());
                    }
                    SamplingRate = (short)(8000 / nudSamplingRate1.Value);
                    RetValue = p180x_Ns.P180X.StartScan(SamplingRate, (int)nudSamplingAmount1.Value, Priority);
                    if (RetValue != 0)
                    {
                        MessageBox.Show("The Return Error Code = " + RetValue.ToString());
                    }
                    do
                    {
                        p180x_Ns.P180X.ReadScanStatus(out Status, out LowAlarm, out HighAlarm);
                        System.Threading.Thread.Sleep(10);
                        Application.DoEvents();
                        if (IsDisposed) return;
                    } while ((Status < 1) && (btnActive.Text == "Stop"));
                    p180x_Ns.P180X.StopMagicScan();

                    using (Graphics graphics1 = pbxShow1.CreateGraphics()) graphics1.Clear(pbxShow1.BackColor);
                    i = 0;

                    if (cbxRedLine1.SelectedIndex != 0)
                    {
                        // Integer division here gives the same truncated count as the decimal form
                        // used for board 0.
                        PictureBox_DrawLines(pbxShow1, Pens.Red, fbuffer1, (int)nudSamplingAmount1.Value * i, (int)nudSamplingAmount1.Value / Average);

                        i++;
                    }
                    if (cbxBlueLine1.SelectedIndex != 0)
                    {
                        PictureBox_DrawLines(pbxShow1, Pens.Blue, fbuffer1, (int)nudSamplingAmount1.Value * i, (int)nudSamplingAmount1.Value / Average);

                        i++;
                    }
                    if (cbxGreenLine1.SelectedIndex != 0)
                    {
                        PictureBox_DrawLines(pbxShow1, Pens.Teal, fbuffer1, (int)nudSamplingAmount1.Value * i, (int)nudSamplingAmount1.Value / Average);
                    }
                }
            }
            // Puts the button back in its idle state after a complete run.
            btnActive.Text = "Active";
        }
    }
}
