/*
 * Runs a test on one or two PCI-180X boards through the P180X driver, with a separate group of
 * controls for each board. Form1_Load must run first: it starts the driver, learns the board count
 * and limits the board selectors to it. Each Active click reads one group's controls into shared
 * fields and activates that board. It then calls M_FUN_1 with a float buffer and plots that
 * buffer. If the second board is enabled, the same steps repeat for it. Closing the form shuts the
 * driver down.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using p180x_Ns;

namespace M_Function_1
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// The row is the card type index divided by 2, so types 0–1 use row 0 and types 2–3 use
        /// row 1. The column is the input range index, matching the 12 entries that
        /// cbxCardType_SelectedIndexChanged lists. Each value is twice the half-span shown in the
        /// list, e.g. row 0, column 0 holds 10 for "-5 ~ +5".
        /// </summary>
        double[][] InputRangeTable =  new double[2][] {
        new double[12]{10,5,2.5,1.25,20,10,5,2.5,5,2.5,1.25,0.625},
        new double[12]{10,1,0.1,0.01,20,2,0.2,0.02,5,0.5,0.05,0.005}
        };  

        //function global variable
        short TotalBoard;
        short RetValue;
        /// <summary>
        /// Both buffers are reallocated on every Active click, sized by the matching Sampling
        /// Amount control (1 to 10000).
        /// </summary>
        float[] fbuffer0;
        float[] fbuffer1;

        //M_Function_1 Global Variable
        short DaFrequency, DaWave, DaAmplitude, AdClock, AdNumber, config;
        /// <summary>
        /// These fields and the shorts above hold board 0's settings first and are then overwritten
        /// with board 1's, so their values only matter within a single click.
        /// </summary>
        float LowAlarm, HighAlarm;


        public Form1()
        {
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            // Any non-zero result aborts start-up, so nothing below runs and the form closes.
            if (P180X.DriverInit(out TotalBoard) != 0)
            {
                MessageBox.Show("PCI-180X INITIAL ERROR!!");
                Close();
                return;
            }
            
            
            // With one board the second group stays disabled and its enable box stays unchecked,
            // so btnActive_Click only ever drives board 0.
            if(TotalBoard == 1)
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

            // Board indices run from 0 to TotalBoard - 1, e.g. 0..1 with two boards.
            nudActiveBoard0.Maximum = TotalBoard - 1;
            nudActiveBoard0.Minimum = 0;

            nudActiveBoard1.Maximum = TotalBoard - 1;
            nudActiveBoard1.Minimum = 0;

            // Each assignment raises cbxCardType_SelectedIndexChanged, which fills both range
            // lists. On the first call cbxCardType1's index is still -1, which is below 2, so it
            // gets the first range list.
            cbxCardType0.SelectedIndex = 0;
            cbxCardType1.SelectedIndex = 0;

        }

        private void btnActive_Click(object sender, EventArgs e)
        {            
            fbuffer0 = new float[(int)nudAdNumber0.Value]; 
            fbuffer1 = new float[(int)nudAdNumber1.Value]; 
            
            txbConnectInfo.Visible = false;

            // Lets pending window messages run so the hidden instruction box is repainted away
            // before the driver calls block the thread.
            Application.DoEvents();

            if(ckbBoardEnable1.Checked == true)
            {
                // This check runs before any board is activated, so a clash leaves both plots
                // unchanged.
                if(nudActiveBoard0.Value == nudActiveBoard1.Value)
                {
                    MessageBox.Show("Please active different board at the same time");
                    return;
                }
    
            }


            RetValue = P180X.ActiveBoard((short)nudActiveBoard0.Value);
            if (RetValue != 0)    
            {
                // A failure on board 0 does not return, so board 1 is still processed.
                MessageBox.Show("Can't active"+nudActiveBoard0.Value.ToString());
            }
            else
            {
                // The half-span is doubled for range indices 8–11. E.g. row 0, index 8: 5 / 2 * 2
                // gives "5 V" and "-5 V". For index 4: 20 / 2 * 1 gives "10 V".
                lblBoard0VUp.Text = (InputRangeTable[cbxCardType0.SelectedIndex/2][cbxInputRange0.SelectedIndex]/2*(1<<(cbxInputRange0.SelectedIndex/8))).ToString()+" V";
                lblBoard0VDown.Text = (InputRangeTable[cbxCardType0.SelectedIndex/2][cbxInputRange0.SelectedIndex] / 2 *(-1)*(1 << (cbxInputRange0.SelectedIndex / 8))).ToString() + " V";

                DaFrequency = (short)nudDaFrequency0.Value;
                DaWave = (short)nudDaWave0.Value;
                DaAmplitude = (short)nudDaAmplitude0.Value;
                // Decimal division, truncated by the cast. E.g. 100 gives 80, and 330 gives 24.24,
                // which becomes 24.
                AdClock = (short)(8000/nudAdClock0.Value);
                AdNumber = (short)nudAdNumber0.Value;
                LowAlarm = (float)nudLowAlarm0.Value;
                HighAlarm = (float)nudHighAlarm0.Value;
                // Packs the range index into the low part and the table row as 16. E.g. card type
                // 2 with range 5 gives 5 + 16 = 21.
                config = (short)(cbxInputRange0.SelectedIndex + ((cbxCardType0.SelectedIndex / 2)*16));
                
                
                RetValue = P180X.M_FUN_1(DaFrequency, DaWave, DaAmplitude, AdClock, AdNumber, config, fbuffer0, LowAlarm, HighAlarm);

                // The buffer is plotted even when M_FUN_1 reports an error.
                if (RetValue != 0)
                {
                    MessageBox.Show("First Active Board Return Error Code = " + RetValue.ToString());                   
                }

                // The plot spans the labels, so indices 8 to 11 double the table value too.
                PictureBox_DrawLines(pbxShow0, Pens.Blue, fbuffer0, 0, AdNumber, InputRangeTable[cbxCardType0.SelectedIndex/2][cbxInputRange0.SelectedIndex]*(1<<(cbxInputRange0.SelectedIndex/8)));
 
            }

            if (ckbBoardEnable1.Checked == true)
            {
                RetValue = P180X.ActiveBoard((short)nudActiveBoard1.Value);
                if (RetValue != 0)
                {
                    MessageBox.Show("Can't active" + nudActiveBoard1.Value.ToString());
                    // Unlike board 0, a failure here just ends the click.
                    return;
                }
            

                lblBoard1VUp.Text = (InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8))).ToString() + " V";
                lblBoard1VDown.Text = (InputRangeTable[cbxCardType1.SelectedIndex/2][cbxInputRange1.SelectedIndex] / 2 * (-1) * (1 << (cbxInputRange1.SelectedIndex / 8))).ToString() + " V";

                DaFrequency = (short)nudDaFrequency1.Value;
                DaWave = (short)nudDaWave1.Value;
                DaAmplitude = (short)nudDaAmplitude1.Value;
                AdClock = (short)(8000 / nudAdClock1.Value);
                AdNumber = (short)nudAdNumber1.Value;
                LowAlarm = (float)nudLowAlarm1.Value;
                HighAlarm = (float)nudHighAlarm1.Value;
                config = (short)(cbxInputRange1.SelectedIndex + ((cbxCardType1.SelectedIndex / 2) * 16));
                
                

                RetValue = P180X.M_FUN_1(DaFrequency, DaWave, DaAmplitude, AdClock, AdNumber, config, fbuffer1, LowAlarm, HighAlarm);

                if (RetValue != 0)
                {
                    MessageBox.Show("Second Active Board Return Error Code = " + RetValue.ToString());
                }


                PictureBox_DrawLines(pbxShow1, Pens.Red, fbuffer1, 0, AdNumber, InputRangeTable[cbxCardType1.SelectedIndex/2][cbxInputRange1.SelectedIndex]*(1<<(cbxInputRange1.SelectedIndex/8)));
  
            }
        }

        /// <summary>
        /// Draws DataNum samples from LineData, starting at StartNum, as a polyline over a centred
        /// zero axis. Vrange volts fill the box height, so ±Vrange/2 reach the top and bottom
        /// edges. LineData must hold at least StartNum + DataNum values.
        /// </summary>
        public void PictureBox_DrawLines(PictureBox Table, Pen LineColor, float[] LineData, int StartNum, int DataNum, double Vrange)
        {
            Graphics Graph = Table.CreateGraphics();
            int i;
            PointF PLocation, PLocationNxt;
            PLocation = new PointF();
            PLocationNxt = new PointF();

            Graph.Clear(Table.BackColor);

            //draw X-Axis
            PLocation.X = 0; PLocation.Y = Table.Height / 2;
            PLocationNxt.X = Table.Width; PLocationNxt.Y = Table.Height / 2;
            Graph.DrawLine(Pens.Black, PLocation.X, PLocation.Y, PLocationNxt.X, PLocationNxt.Y);

            // E.g. a 536×174 box, 200 samples and Vrange 10 give 2.68 px per sample and 17.4 px
            // per volt. Zero sits at 87 (integer halving), so 2.5 V plots at y = 43.5.
            double MappingWidth = (double)Table.Width / DataNum;
            double MappingHeight = Table.Height / Vrange;
            double ZeroLocation = Table.Height / 2;

            //draw Lines on Table.
            PLocation.X = 0; PLocation.Y = (float)(ZeroLocation - MappingHeight * LineData[StartNum]);

            // Draws DataNum - 1 segments, so one sample draws no line. The last point lands at
            // (DataNum - 1) * MappingWidth, just short of the right edge.
            for (i = 1; i <= DataNum-1; i++)
            {
               
                PLocationNxt.X = (float)(MappingWidth * i); PLocationNxt.Y = (float)(ZeroLocation - MappingHeight * LineData[i + StartNum]);

                Graph.DrawLine(LineColor, PLocation.X, PLocation.Y, PLocationNxt.X, PLocationNxt.Y);

                PLocation = PLocationNxt;
            }
            Graph.Dispose();

        }

        /// <summary>
        /// Releases the driver started in Form1_Load, however the form is closed.
        /// </summary>
        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            P180X.DriverClose();
        }

        private void btnExit_Click(object sender, EventArgs e)
        {
            Close();
        }

        /// <summary>
        /// Shared by both card type boxes. It rebuilds both range lists whichever box changed, so
        /// changing one board's card type also resets the other board's range choice.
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

            // Index 0 is always valid here because both lists were just refilled with 12 entries.
            cbxInputRange0.SelectedIndex = 0;
            cbxInputRange1.SelectedIndex = 0;  
            
        }

        /// <summary>
        /// Shared by both advanced boxes, so each panel follows its own box. Values in hidden
        /// panels are still read by btnActive_Click.
        /// </summary>
        private void cbxAdvancedSetting_CheckedChanged(object sender, EventArgs e)
        {
            if(cbxAdvancedSetting0.Checked == true)
            {
                plAdvancedSetting0.Visible = true;
            }
            else
            {
                plAdvancedSetting0.Visible = false;
            }


            if (cbxAdvancedSetting1.Checked == true)
            {
                plAdvancedSetting1.Visible = true;
            }
            else
            {
                plAdvancedSetting1.Visible = false;
            }  
        }

        /// <summary>
        /// This also runs when Form1_Load sets Checked, keeping GroupBox1's enabled state in step
        /// with the box.
        /// </summary>
        private void ckbBoardEnable1_CheckedChanged(object sender, EventArgs e)
        {
            if(ckbBoardEnable1.Checked == true)
            {
                GroupBox1.Enabled = true;
            }
            else
            {
                GroupBox1.Enabled = false;
            }
        }      
    }
}
