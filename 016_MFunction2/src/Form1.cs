/*
 * Drives one or two PCI-180X boards through p180x_Ns.P180X. At load it builds a 320-point output
 * table and initializes the driver. On each Active click it sends that table and per-board
 * acquisition settings to M_FUN_2, then plots the samples that come back. The card-type and
 * input-range selections pick a cell of InputRangeTable for the voltage labels, and the same
 * indices build the config code passed to the driver. Form1_Load must initialize the driver before
 * any ActiveBoard call, and the driver is closed when the form closes.
 */
using System;
using System.Drawing;
using System.Windows.Forms;


namespace M_Function_2
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Full-scale spans per input-range index: row 0 serves card types 0 and 1, row 1 serves
        /// types 2 and 3 (index / 2). The shown upper limit is span / 2, doubled for indices 8 to
        /// 11; e.g. row 0 index 8 gives 5 / 2 * 2 = 5 V and index 4 gives 20 / 2 = 10 V. Columns
        /// must stay aligned with the lists built in cbxCardType_SelectedIndexChanged.
        /// </summary>
        double[][] InputRangeTable = { new double[] { 10, 5, 2.5, 1.25, 20, 10, 5, 2.5, 5, 2.5, 1.25, 0.625 }, 
                                    new double[] { 10, 1, 0.1, 0.01, 20, 2, 0.2, 0.02, 5, 0.5, 0.05, 0.005 } };
        short TotalBoard;
        short RetValue;
        
        /// <summary>
        /// Acquisition buffers, reallocated on each Active click to the sampling-amount spinner's
        /// count; the driver fills them and PictureBox_DrawLines reads them.
        /// </summary>
        short[] fbuffer0;
        short[] fbuffer1;

        /// <summary>
        /// Output table of 320 codes filled once in Form1_Load and passed to every M_FUN_2 call;
        /// its length matches the read-only element spinner's value.
        /// </summary>
        short[] fdabuf = new short[320];

        /// <summary>
        /// Scratch values for the current M_FUN_2 call, overwritten first for board 0 and then for
        /// board 1 within one click.
        /// </summary>
        short DaNumber;
        short DaWave;

        

        short AdClock;
        short AdNumber;

        short config;
        
        public Form1()
        {
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            // Each entry is 2048 minus 1024·asin(a)·atan(a), with a running from 0.95 down to
            // -0.964, which keeps asin defined. Both factors share a's sign, so no entry exceeds
            // 2048. For example, i = 0 gives about 1072, a reaches 0 near i = 158 giving 2048, and
            // i = 319 gives about 1026.
            for (int i = 0; i <= 319; i++)
            {
                fdabuf[i] = (short)(2048 - 1024 * (Math.Asin(0.95 - 0.006 * i)) * (Math.Atan(0.95 - 0.006 * i)));
            }
            // The driver must initialize before any other call; on failure the form closes instead
            // of running with no boards.
            RetValue = p180x_Ns.P180X.DriverInit(out TotalBoard);
            if (RetValue != 0)
            {
                MessageBox.Show("PCI-180X INITIAL ERROR!!");
                Close();
                return;
            }
            // With one board the second panel stays disabled; otherwise board 1 defaults on, and
            // checking its box also enables GroupBox1 through ckbBoardEnable1_CheckedChanged.
            if (TotalBoard == 1)
            {
                GroupBox1.Enabled = false;
            }
            else
            {
                ckbBoardEnable1.Checked = true;
                nudActiveBoard1.Value = 1;
            }

            lblTotalBoard.Text = TotalBoard.ToString();

            // The board spinners are limited to the indices the driver reported, 0 to TotalBoard -
            // 1.
            nudActiveBoard0.Maximum = TotalBoard - 1;
            nudActiveBoard0.Minimum = 0;
            nudActiveBoard1.Maximum = TotalBoard - 1;
            nudActiveBoard1.Minimum = 0;

            // Setting these indices raises cbxCardType_SelectedIndexChanged, which fills both
            // range lists before Active reads their SelectedIndex.
            cbxCardType0.SelectedIndex = 0;
            cbxCardType1.SelectedIndex = 0;
        }
        /// <summary>
        /// Plots DataNum samples of LineData, starting at StartNum, as a polyline across the whole
        /// control on a cleared background with a black midline. Codes 0 to 4095 map from bottom to
        /// top. LineData needs at least StartNum + DataNum entries.
        /// </summary>
        public void PictureBox_DrawLines(PictureBox Table, Pen LineColor, short[] LineData, int StartNum, int DataNum)
        {
            Graphics Graph = Table.CreateGraphics();
    
            int loop;
            PointF st, ed;
            st = new PointF();
            ed = new PointF();

            Graph.Clear(Table.BackColor);

            st.X = 0;
            st.Y = Table.Height / 2;
            ed.X = Table.Width;
            ed.Y = Table.Height / 2;
            Graph.DrawLine(Pens.Black, st.X, st.Y, ed.X, ed.Y);

            // Horizontal step per sample and vertical pixels per code; e.g. 536 px with 510
            // samples gives about 1.05 px per step, and 170 / 4095 ≈ 0.0415 px per code puts code
            // 2048 near y = 85.
            double x = (double)Table.Width / DataNum;
            double y = Table.Height / 4095.0;
            
            st.X = 0;
            st.Y = (float)(y * (4095 - LineData[StartNum]));
            // Each segment joins the previous point to the next one, so with a DataNum of 1 no
            // segment is drawn.
            for (loop = 1; loop <= (DataNum - 1); loop++)
            {
                ed.X = (float)(x * loop);
                ed.Y = (float)(y * (4095 - LineData[loop + StartNum]));
                Graph.DrawLine(LineColor, st.X, st.Y, ed.X, ed.Y);
                st = ed;
            }
            Graph.Dispose();
        }

        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            // Releases the driver opened in Form1_Load.
            p180x_Ns.P180X.DriverClose();
        }

        private void btnExit_Click(object sender, EventArgs e)
        {
            Close();
        }

        /// <summary>
        /// Shared by both card-type boxes. It rebuilds both range lists, so changing either card
        /// type resets both boards' range selection to index 0. Indices 0 and 1 get the list
        /// matching row 0 of InputRangeTable, and 2 and 3 get the list for row 1.
        /// </summary>
        private void cbxCardType_SelectedIndexChanged(object sender, EventArgs e)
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
        /// Shared by both advanced-setting boxes; each panel's visibility follows its own checkbox.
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
        /// ckbBoardEnable1 belongs to the form rather than to GroupBox1, so disabling the group
        /// leaves the checkbox usable to re-enable it.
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
        /// Runs board 0 and then, if enabled, board 1: activate the board, update the voltage
        /// labels, build the parameters, call M_FUN_2 and plot. A failure activating board 0 only
        /// shows a message and moves on to board 1, while a failure activating board 1 ends the
        /// click.
        /// </summary>
        private void btnActive_Click(object sender, EventArgs e)
        {
            fbuffer0 = new short[(short)nudAdNumber0.Value];
            fbuffer1 = new short[(short)nudAdNumber1.Value];
            // The instruction text box covers pbxShow0; DoEvents lets it disappear before the
            // driver calls run on this thread.
            txbConnectInfo.Visible = false;
            Application.DoEvents();
            // Both panels may not drive the same board index in one click.
            if (ckbBoardEnable1.Checked && nudActiveBoard0.Value == nudActiveBoard1.Value)
            {
                MessageBox.Show("Please active different board at the same time");
                return;
            }

            RetValue = p180x_Ns.P180X.ActiveBoard((short)nudActiveBoard0.Value);
            if (RetValue != 0)
            {
                MessageBox.Show("Can't active" + nudActiveBoard0.Value.ToString());
            }
            else
            {
                // Upper limit label; e.g. card type 2 with range index 5 reads row 1, column 5: 2
                // / 2 * 1 = 1 V.
                lblBoard0VUp.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2 * (1 << (cbxInputRange0.SelectedIndex / 8))).ToString() +" V";
                
                // Indices 8 to 11 are unipolar, so the lower label shows 0V and the midline label
                // is cleared.
                if (cbxInputRange0.SelectedIndex < 8) // Bipolar
                {
                    lblBoard0VDown.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2 * (1 << (cbxInputRange0.SelectedIndex / 8)) * -1).ToString() + " V";
                    lblVcenter0.Text = "0V";
                }
                else // Unipolar
                {
                    lblBoard0VDown.Text = "0V";
                    lblVcenter0.Text = "";
                }

                DaNumber = (short)nudDaNumber0.Value;
                DaWave = (short)nudDaWave0.Value;
                // Converts the kHz spinner to 8000 / kHz, truncated; the default 75 gives 106, and
                // the 1 to 330 range keeps the result between 24 and 8000.
                AdClock = (short)(4000 * 2 / nudAdClock0.Value);
                AdNumber = (short)nudAdNumber0.Value;
                // Range index plus 16 for card types 2 and 3; e.g. type 3 with range 9 gives 25.
                config = (short)(cbxInputRange0.SelectedIndex + (cbxCardType0.SelectedIndex / 2  * 16));
                
                RetValue = p180x_Ns.P180X.M_FUN_2(DaNumber, DaWave, fdabuf, AdClock, AdNumber, config, fbuffer0);
                if (RetValue != 0)
                {
                    MessageBox.Show("First Active Board Return Error Code = " + RetValue.ToString());
                }

                // The plot runs whatever the return code, showing the buffer's current contents.
                PictureBox_DrawLines(pbxShow0, System.Drawing.Pens.Blue, fbuffer0, 0, AdNumber);
            }

            if (ckbBoardEnable1.Checked)
            {
                RetValue = p180x_Ns.P180X.ActiveBoard((short)nudActiveBoard1.Value);
                if (RetValue != 0)
                {
                    MessageBox.Show("Can't active" + nudActiveBoard1.Value.ToString());
                    return;
                }

                lblBoard1VUp.Text = (InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8))).ToString() + " V";
                
                if (cbxInputRange1.SelectedIndex < 8) // Bipolar
                {
                    lblBoard1VDown.Text = (InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8)) * -1).ToString() + " V";
                    lblVcenter1.Text = "0V";
                }
                else // Unipolar
                {
                    lblBoard1VDown.Text = "0V";
                    lblVcenter1.Text = "";
                }

                DaNumber = (short)nudDaNumber1.Value;
                DaWave = (short)nudDaWave1.Value;
                // Same clock conversion and config encoding as for board 0, taken from the board 1
                // controls.
                AdClock = (short)(4000 * 2 / nudAdClock1.Value);
                AdNumber = (short)nudAdNumber1.Value;
                config = (short)(cbxInputRange1.SelectedIndex + (cbxCardType1.SelectedIndex / 2 * 16));

                RetValue = p180x_Ns.P180X.M_FUN_2(DaNumber, DaWave, fdabuf, AdClock, AdNumber, config, fbuffer1);
                if (RetValue != 0)
                {
                    MessageBox.Show("Second Active Board Return Error Code = " + RetValue.ToString());
                }

                PictureBox_DrawLines(pbxShow1, System.Drawing.Pens.Red, fbuffer1, 0, AdNumber);
            }
        }
    }
}
