/*
 * Runs a multi-function acquisition demo on up to two boards through the P180X driver. The driver
 * is opened on load and closed when the form closes. In between, the user picks a card type, input
 * range, wiring mode and up to three channels for each board. Pressing Active builds per-channel
 * flag and range arrays from those picks (GetChConfig), activates each chosen board in turn, runs
 * M_FUN_3 with that board's output and sampling values, and plots the returned samples in that
 * board's picture box. The range and channel lists are rebuilt by the card-type and wiring
 * handlers, and positions in those lists are what the driver and the scale table receive.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using p180x_Ns;
namespace M_Function_3
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Board count from DriverInit; it sets the upper bound of both board selectors.
        /// </summary>
        short TotalBoard;
        /// <summary>
        /// Last driver return code; every check here treats zero as success.
        /// </summary>
        short RetValue;
        /// <summary>
        /// Refilled on each Active press, with one block of AdNumber samples per scanned channel.
        /// </summary>
        float[] fbuffer0;
        float[] fbuffer1;
        int ChScanNum0, ChScanNum1;
        /// <summary>
        /// Shared by both boards: filled from board 0's controls and passed to the driver, then
        /// overwritten with board 1's values.
        /// </summary>
        short DaFrequency, DaWave, DaAmplitude, AdClock, AdNumber;
        float LowAlarm, HighAlarm;
        /// <summary>
        /// Indexed by channel number 0–31: status 1 marks a scanned channel, and config holds its
        /// range code.
        /// </summary>
        short[] ChannelStatus0 = new short[32], config0 = new short[32];
        short[] ChannelStatus1 = new short[32], config1 = new short[32];
        /// <summary>
        /// Never cleared; only entries whose status is 1 are read.
        /// </summary>
        Pen[] ChannelColor0 = new Pen[32];
        Pen[] ChannelColor1 = new Pen[32];


        /// <summary>
        /// The row is card type / 2 (0 for card types 0–1, 1 for 2–3) and the column is the
        /// input-range index. Each value is the full width of that range, e.g. row 0, index 4 is 20
        /// for −10 ~ +10.
        /// </summary>
        double[][] InputRangeTable ={ new double[] {10, 5, 2.5, 1.25, 20, 10, 5, 2.5, 5, 2.5, 1.25, 0.625}, 
                                  new double[] {10, 1, 0.1, 0.01, 20, 2, 0.2, 0.02, 5, 0.5, 0.05, 0.005} };


        public Form1()
        {
            //This call is required by the Windows Form Designer.
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            // A nonzero return stops startup; otherwise TotalBoard holds the number of boards
            // found.
            if (P180X.DriverInit(out TotalBoard) != 0)
            {
                MessageBox.Show("PCI-180X INITIAL ERROR!!");
                Close();
                return;
            }

            // With one board, the second group and its check box stay disabled. With more, the
            // second group starts on board 1, so the two selectors differ by default.
            if (TotalBoard == 1)
            {
                GroupBox1.Enabled = false;
                ckbBoardEnable1.Enabled = false;
            }
            else
            {
                // Setting Checked raises ckbBoardEnable1_CheckedChanged, which enables GroupBox1.
                ckbBoardEnable1.Checked = true;
                nudActiveBoard1.Value = 1;
            }

            lblTotalBoard.Text = TotalBoard.ToString();
            // Limits selectors to 0..TotalBoard−1; three boards allow 0, 1 and 2.
            nudActiveBoard0.Maximum = TotalBoard - 1;
            nudActiveBoard0.Minimum = 0;
            nudActiveBoard1.Maximum = TotalBoard - 1;
            nudActiveBoard1.Minimum = 0;

            // Each assignment raises its handler. The card-type handlers fill both range lists and
            // the wiring handlers fill the channel lists. Those lists must exist before
            // cbxRedLine0/1 are set to index 1 below, or that assignment throws.
            cbxCardType0.SelectedIndex = 0;
            cbxCardType1.SelectedIndex = 0;
            cbxJP1Setting0.SelectedIndex = 0;
            cbxJP1Setting1.SelectedIndex = 0;
            // Repeats the red-line choice the wiring handlers already made: channel 0.
            cbxRedLine0.SelectedIndex = 1;
            cbxRedLine1.SelectedIndex = 1;

        }

        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            // Releases the driver opened in Form1_Load.
            P180X.DriverClose();
        }


        private void btnExit_Click(object sender, EventArgs e)
        {
            Close();
        }

        /// <summary>
        /// Plots DataNum samples from LineData[StartNum] onward as a polyline, with 0 V on the
        /// centre line and Vrange volts spanning the full height. For a 540×182 box, DataNum 200
        /// and Vrange 10: x steps 2.7 px, 18.2 px per volt, and 2.5 V lands at y = 91 − 45.5 =
        /// 45.5. Indexes up to StartNum + DataNum − 1 are read.
        /// </summary>
        public void PictureBox_DrawLines(PictureBox Table, Pen LineColor, float[] LineData, int StartNum, int DataNum, double Vrange)
        {
            Graphics MyGraphics;
            double XLength, YLength;
            double ZeroLine;
            int i;
            PointF OldPoint, NewPoint;

            MyGraphics = Table.CreateGraphics();

            OldPoint = new PointF();
            NewPoint = new PointF();
            OldPoint.X = 0;
            // Integer division: a height of 182 gives 91.
            OldPoint.Y = Table.Height / 2;
            NewPoint.X = Table.Width;
            NewPoint.Y = Table.Height / 2;
            MyGraphics.DrawLine(Pens.Black, OldPoint.X, OldPoint.Y, NewPoint.X, NewPoint.Y);

            // Points are spaced width/DataNum apart, so the last sample sits one step short of the
            // right edge.
            XLength = Table.Width / (double)(DataNum);
            YLength = Table.Height / Vrange;
            ZeroLine = Table.Height / 2;

            OldPoint.X = 0;
            // Subtracting makes positive voltages go up, because screen y grows downward.
            OldPoint.Y = (float)(ZeroLine - YLength * LineData[StartNum]);

            // With DataNum 1 the loop does not run and only the centre line is drawn.
            for (i = 1; i <= (DataNum - 1); i++)
            {
                NewPoint.X = (float)(XLength * i);
                NewPoint.Y = (float)(ZeroLine - YLength * LineData[i + StartNum]);
                MyGraphics.DrawLine(LineColor, OldPoint.X, OldPoint.Y, NewPoint.X, NewPoint.Y);
                OldPoint = NewPoint;
            }
            // Lines drawn through CreateGraphics are not kept by the control; the next repaint
            // removes them.
            MyGraphics.Dispose();
        }

        /// <summary>
        /// Shared by both card-type boxes. It rebuilds both range lists whatever the sender and
        /// resets both selections to 0, so changing one board's card type also resets the other
        /// board's range. Entry order matches the InputRangeTable columns.
        /// </summary>
        private void cbxCardType_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxInputRange0.Items.Clear();
            cbxInputRange1.Items.Clear();

            // Card types 0 and 1 take the first set. The first call during Form1_Load sees
            // cbxCardType1 still at −1, which also takes the first set.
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
        /// Index 0 of each line list is "EMPTY", so list index k picks channel k−1. The bound 15 −
        /// 8 × index lists channels 0–15 for Single-End (0) and 0–7 for Differential (1).
        /// </summary>
        private void cbxJP1Setting0_SelectedIndexChanged(object sender, EventArgs e)
        { 
            cbxRedLine0.Items.Clear();
            cbxBlueLine0.Items.Clear();
            cbxGreenLine0.Items.Clear();
            cbxRedLine0.Items.Add("EMPTY");
            cbxBlueLine0.Items.Add("EMPTY");
            cbxGreenLine0.Items.Add("EMPTY");
            for (int i = 0; i <= (15 - 8 * cbxJP1Setting0.SelectedIndex); i++)
            {
                cbxRedLine0.Items.Add("Channel  " + i.ToString());
                cbxBlueLine0.Items.Add("Channel  " + i.ToString());
                cbxGreenLine0.Items.Add("Channel  " + i.ToString());
            }
            // Defaults to red on channel 0 and the other lines off, so a fresh wiring choice scans
            // one channel.
            cbxRedLine0.SelectedIndex = 1;
            cbxBlueLine0.SelectedIndex = 0;
            cbxGreenLine0.SelectedIndex = 0;
        }

        /// <summary>
        /// Mirrors cbxJP1Setting0_SelectedIndexChanged for board 1's lines.
        /// </summary>
        private void cbxJP1Setting1_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxRedLine1.Items.Clear();
            cbxBlueLine1.Items.Clear();
            cbxGreenLine1.Items.Clear();
            cbxRedLine1.Items.Add("EMPTY");
            cbxBlueLine1.Items.Add("EMPTY");
            cbxGreenLine1.Items.Add("EMPTY");
            for (int i = 0; i <= (15 - 8 * cbxJP1Setting1.SelectedIndex); i++)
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
        /// Rebuilds the per-channel arrays and scan counts that btnActive_Click passes to the
        /// driver and uses for plotting. It must run before the buffers are sized.
        /// </summary>
        public void GetChConfig()
        {
            int i;
            short _range;

            // Clears channels chosen on a previous press.
            for (i = 0; i <= 31; i++)
            {
                ChannelStatus0[i] = 0;
                config0[i] = 0;
                ChannelStatus1[i] = 0;
                config1[i] = 0;
            }

            ChScanNum0 = 0;
            ChScanNum1 = 0;

            // Range code = range index, plus 16 for card types 2 and 3. Card type 3 with range 5
            // gives 21; card type 1 with range 5 gives 5.
            _range = (short)(cbxInputRange0.SelectedIndex + cbxCardType0.SelectedIndex / 2 * 16);
            // Each line not set to "EMPTY" enables its channel. If two lines pick the same
            // channel, the later pen is kept, but the count still rises once per line.
            if (cbxRedLine0.SelectedIndex > 0)
            {
                ChannelStatus0[cbxRedLine0.SelectedIndex - 1] = 1;
                config0[cbxRedLine0.SelectedIndex - 1] = _range;
                ChannelColor0[cbxRedLine0.SelectedIndex - 1] = Pens.Red;
                ChScanNum0 += 1;
            }
            if (cbxBlueLine0.SelectedIndex > 0)
            {
                ChannelStatus0[cbxBlueLine0.SelectedIndex - 1] = 1;
                config0[cbxBlueLine0.SelectedIndex - 1] = _range;
                ChannelColor0[cbxBlueLine0.SelectedIndex - 1] = Pens.Blue;
                ChScanNum0 += 1;
            }
            if (cbxGreenLine0.SelectedIndex > 0)
            {
                ChannelStatus0[cbxGreenLine0.SelectedIndex - 1] = 1;
                config0[cbxGreenLine0.SelectedIndex - 1] = _range;
                ChannelColor0[cbxGreenLine0.SelectedIndex - 1] = Pens.DarkGreen;
                ChScanNum0 += 1;
            }

            // Same for board 1, using its own card type and range.
            _range = (short)(cbxInputRange1.SelectedIndex + cbxCardType1.SelectedIndex / 2 * 16);
            if (cbxRedLine1.SelectedIndex > 0)
            {
                ChannelStatus1[cbxRedLine1.SelectedIndex - 1] = 1;
                config1[cbxRedLine1.SelectedIndex - 1] = _range;
                ChannelColor1[cbxRedLine1.SelectedIndex - 1] = Pens.Red;
                ChScanNum1 += 1;
            }
            if (cbxBlueLine1.SelectedIndex > 0)
            {
                ChannelStatus1[cbxBlueLine1.SelectedIndex - 1] = 1;
                config1[cbxBlueLine1.SelectedIndex - 1] = _range;
                ChannelColor1[cbxBlueLine1.SelectedIndex - 1] = Pens.Blue;
                ChScanNum1 += 1;
            }
            if (cbxGreenLine1.SelectedIndex > 0)
            {
                ChannelStatus1[cbxGreenLine1.SelectedIndex - 1] = 1;
                config1[cbxGreenLine1.SelectedIndex - 1] = _range;
                ChannelColor1[cbxGreenLine1.SelectedIndex - 1] = Pens.DarkGreen;
                ChScanNum1 += 1;
            }
        }

        /// <summary>
        /// Shared by both advanced check boxes; each panel's visibility follows its own box,
        /// whichever box changed.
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
        /// btnActive_Click also reads this box to decide whether board 1 is run.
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

        private void btnActive_Click(object sender, EventArgs e)
        {
            int i, j;

            // The text box covers pbxShow0 at the same place and size. Hiding it and letting
            // pending messages run uncovers the picture box before lines are drawn on it.
            txbConnectInfo.Visible = false;
            Application.DoEvents();

            GetChConfig();
            // Board 0 always runs, so it needs at least one line; board 1 needs one only when
            // enabled.
            if (ChScanNum0 == 0)
            {
                MessageBox.Show("Please set active board 0 at least 1 scanning channel");
                return;
            }
            if ((ckbBoardEnable1.Checked) &&  (ChScanNum1 == 0))
            {
                MessageBox.Show("Please set active board 1 at least 1 scanning channel");
                 return;
            }

            // Holds one block per channel: 200 samples and 3 channels give 600 floats. Board 1's
            // buffer is made even when that board is disabled, with length 0 if it has no
            // channels.
            fbuffer0 = new float[(short)nudAdNumber0.Value * ChScanNum0];
            fbuffer1 = new float[(short)nudAdNumber1.Value * ChScanNum1];

            // Both panels on one board number would run the same board twice.
            if ((ckbBoardEnable1.Checked) &&  (nudActiveBoard0.Value == nudActiveBoard1.Value))
            {
                MessageBox.Show("Please active different board at the same time");
                return;
            }

            // A failure here stops the handler before anything is plotted.
            RetValue = P180X.ActiveBoard((short)(nudActiveBoard0.Value));
            if (RetValue != 0)
            {
                MessageBox.Show("Can't active" + nudActiveBoard0.Value.ToString());
                return;
            }

            // Labels show half the range width, doubled for indexes 8–11. "−5 ~ +5" (table 10)
            // gives ±5 V, and "0 ~ +5" at index 8 (table 5) gives 5 / 2 × 2 = ±5 V.
            lblBoard0VUp.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2 * (1 << (cbxInputRange0.SelectedIndex / 8))).ToString() + " V";
            lblBoard0VDown.Text = (-(InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2 * (1 << (cbxInputRange0.SelectedIndex / 8)))).ToString() + " V";

            DaFrequency = (short)(nudDaFrequency0.Value);
            DaWave = (short)nudDaWave0.Value;
            DaAmplitude = (short)nudDaAmplitude0.Value;
            // Decimal division, then truncation to short: 100 gives 80, 330 gives 24, 1 gives
            // 8000.
            AdClock = (short)(8000 / nudAdClock0.Value);
            AdNumber = (short)nudAdNumber0.Value;
            LowAlarm = (float)nudLowAlarm0.Value;
            HighAlarm = (float)nudHighAlarm0.Value;
            RetValue = P180X.M_FUN_3(DaFrequency, DaWave, DaAmplitude, AdClock, AdNumber, ChannelStatus0, config0, fbuffer0, LowAlarm, HighAlarm);
            // An error code is only reported; the plotting below still runs on whatever the buffer
            // holds.
            if (RetValue != 0)
            {
                MessageBox.Show("First Active Board Return Error Code = " + RetValue.ToString());

            }

            // j counts plotted channels, so blocks are read in ascending channel order. With
            // channels 0 and 5 and 200 samples, channel 0 reads 0–199 and channel 5 reads 200–399.
            j = 0;
            // Wipes the previous plot first.
            using (Graphics MyGraphics0 = pbxShow0.CreateGraphics()) MyGraphics0.Clear(pbxShow0.BackColor);
            for (i = 0; i <= 31; i++)
            {
                if (ChannelStatus0[i] == 1)
                {
                    // Each block is scaled so the span between the two labels fills the picture
                    // height; indexes 8 to 11 double the table value, as the labels do.
                    PictureBox_DrawLines(pbxShow0, ChannelColor0[i], fbuffer0, AdNumber * j, AdNumber, InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] * (1 << (cbxInputRange0.SelectedIndex / 8)));
                    j += 1;
                }
            }

            // Board 1 repeats the sequence with its own controls, overwriting the shared fields,
            // including AdNumber used for its block offsets.
            if (ckbBoardEnable1.Checked)
            {
                // Returning here leaves board 0's run and plot in place.
                RetValue = P180X.ActiveBoard((short)(nudActiveBoard1.Value));
                if (RetValue != 0)
                {
                    MessageBox.Show("Can't active" + nudActiveBoard1.Value.ToString());
                    return;
                }

                lblBoard1VUp.Text = (InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8))).ToString() + " V";
                lblBoard1VDown.Text = (-(InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8)))).ToString() + " V";

                DaFrequency = (short)nudDaFrequency1.Value;
                DaWave = (short)nudDaWave1.Value;
                DaAmplitude = (short)nudDaAmplitude1.Value;
                AdClock = (short)(8000 / nudAdClock1.Value);
                AdNumber = (short)nudAdNumber1.Value;
                LowAlarm = (float)nudLowAlarm1.Value;
                HighAlarm = (float)nudHighAlarm1.Value;

                RetValue = P180X.M_FUN_3(DaFrequency, DaWave, DaAmplitude, AdClock, AdNumber, ChannelStatus1, config1, fbuffer1, LowAlarm, HighAlarm);
                if (RetValue != 0)
                {
                    MessageBox.Show("Second Active Board Return Error Code = " + RetValue.ToString());
                }

                j = 0;
                using (Graphics MyGraphics1 = pbxShow1.CreateGraphics()) MyGraphics1.Clear(pbxShow1.BackColor);
                for (i = 0; i <= 31; i++)
                {
                    if (ChannelStatus1[i] == 1)
                    {
                        PictureBox_DrawLines(pbxShow1, ChannelColor1[i], fbuffer1, AdNumber * j, AdNumber, InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] * (1 << (cbxInputRange1.SelectedIndex / 8)));
                        j += 1;
                    }
                }
            }
        }
    }
}
