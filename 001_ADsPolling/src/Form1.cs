/*
 * Drives one or two PCI-180X boards from a form. The driver is opened on load; then each enabled
 * panel's board is activated, its channel configured from card type and input range, and a block
 * of samples polled into a float buffer and plotted. The driver is closed when the form closes.
 * The card-type handler rebuilds both range lists in the column order of InputRangeTable, which
 * btnActive_Click uses for the voltage labels and the plot scale, so a card type must be selected
 * before acquiring.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using p180x_Ns;

namespace ADsPolling
{
    public partial class Form1 : Form
    {
        // ======== User add ========
        short TotalBoard;            // Variable : PCI-180x Total Board No
        short RetValue;              // Variable : pware return value
        public Form1()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Full voltage span per range. Row 0 serves card types 0 and 1 and row 1 serves types 2
        /// and 3 (SelectedIndex / 2); the column is the input range index. Bipolar entries hold the
        /// whole span (10 for -5 ~ +5), while entries 8 to 11 are unipolar and hold only the top
        /// value (5 for 0 ~ +5), which callers double.
        /// </summary>
        private double[][] InputRangeTable = new double[2][] { new double[12] { 10, 5, 2.5, 1.25, 20, 10, 5, 2.5, 5, 2.5, 1.25, 0.625 }, new double[12] { 10, 1, .1, .01, 20, 2, .2, .02, 5, .5, .05, .005 } };

        private void Form1_Load(object sender, EventArgs e)
        {
            // A nonzero return means the driver failed to open; TotalBoard is used only after
            // success.
            if (P180X.DriverInit(out TotalBoard) != 0)
            {
                MessageBox.Show("PCI-180X INITIAL ERROR!!");
                this.Close();
                return;
            }
            // With a single board the second panel is disabled and its enable box stays unchecked,
            // so only the first panel acquires.
            if (TotalBoard == 1)
            {
                GroupBox1.Enabled = false;
            }
            else
            {
                // With two or more boards the second panel defaults to board 1, so the two panels
                // start on different boards.
                ckbBoardEnable1.Checked = true;
                nudActiveBoard1.Value = 1;
            }
            lblTotalBoard.Text = TotalBoard.ToString();
            // Board numbers are zero-based, so three boards allow 0 to 2.
            nudActiveBoard0.Maximum = TotalBoard - 1;
            nudActiveBoard0.Minimum = 0;
            nudActiveBoard1.Maximum = TotalBoard - 1;
            nudActiveBoard1.Minimum = 0;
            // Setting these fires cbxCardType_SelectedIndexChanged, which fills the range lists
            // and selects index 0. Without it the range SelectedIndex stays -1 and the table
            // lookups in btnActive_Click throw.
            cbxCardType0.SelectedIndex = 0;
            cbxCardType1.SelectedIndex = 0;

        }
		float[] fbuffer0;
        float[] fbuffer1;


        /// <summary>
        /// Shared scratch value, rebuilt for each board before SetChannelConfig.
        /// </summary>
        short config;
        short channel;

        private void btnActive_Click(object sender, EventArgs e)
        {
	        // Buffers are rebuilt on each click to the sampling amount (1 to 1000 in the
	        // designer), the same count passed to AdsPolling and the plot.
	        fbuffer0 = new float[(int)nudSamplingAmount.Value];
            fbuffer1 = new float[(int)nudSamplingAmount.Value];
            // The text box has the same place and size as the first plot; hiding it and pumping
            // messages lets the form repaint before the graph is drawn there.
            txbConnectInfo.Visible = false;
            Application.DoEvents();

    	    // This check runs only when the second panel is enabled, since one board can't feed
    	    // both panels.
    	    if ((ckbBoardEnable1.Checked) && (nudActiveBoard0.Value == nudActiveBoard1.Value))
    	    {
    		    MessageBox.Show("Please active different board at the same time");
    		    return;
    	    }
    	
    	    // Each board's steps start with ActiveBoard, so the config, delay and polling calls
    	    // that follow run after that board is selected.
    	    RetValue = P180X.ActiveBoard((short)nudActiveBoard0.Value);	// Active board
    	    if (RetValue != 0)				
    	    {
    		    // A failure here only shows a message and falls through to the second board,
    		    // whereas a failure on the second board returns.
    		    MessageBox.Show("Can't active" + nudActiveBoard0.Value.ToString());
    	    }
    	    else
    	    {
    		    // Upper limit is the table value / 2, doubled for range index 8 and above. For
    		    // example, index 0 on an L card gives 10 / 2 * 1 = 5 V, and index 8 gives 5 / 2 *
    		    // 2 = 5 V. The plot spans the same doubled range, from the lower label to the
    		    // upper one with 0 V in the middle.
    		    lblBoard0VUp.Text = ((InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2) * (1 << (cbxInputRange0.SelectedIndex / 8))).ToString() + " V";
    		    lblBoard0VDown.Text = ((InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2) * (1 << (cbxInputRange0.SelectedIndex / 8)) * (-1)).ToString() + " V";

    		    // Range index in the low four bits, plus 16 for types 2 and 3. Type 3 with range 5
    		    // gives 5 + 1 * 16 = 21; type 0 with range 5 gives 5.
    		    config = (short)(cbxInputRange0.SelectedIndex + ((cbxCardType0.SelectedIndex / 2) * 16));
    		    RetValue = P180X.SetChannelConfig(channel, config);
    		    RetValue = P180X.DelayUs(23);

    		    RetValue = P180X.AdsPolling(fbuffer0, (short)(nudSamplingAmount.Value));
    		    // The plot scale is the doubled table value, so both bipolar and unipolar ranges
    		    // stretch their label values across the picture height.
    		    PictureBox_DrawLines(pbxShow0, Pens.Blue, fbuffer0, 0, (int)nudSamplingAmount.Value, InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] * (1 << (cbxInputRange0.SelectedIndex / 8)));
    	    }

    	    if (ckbBoardEnable1.Checked)
    	    {
    		    RetValue = P180X.ActiveBoard((short)(nudActiveBoard1.Value));	// Active board
    		    if(RetValue != 0)
    		    {
    			    MessageBox.Show("Can't active" + nudActiveBoard1.Value.ToString());
    			    return;
    		    }
    		    lblBoard1VUp.Text = ((InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2) * (1 << (cbxInputRange1.SelectedIndex / 8))).ToString() + " V";
    		    lblBoard1VDown.Text = ((InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2) * (1 << (cbxInputRange1.SelectedIndex / 8)) * (-1)).ToString() + " V";

    		    config = (short)(cbxInputRange1.SelectedIndex + ((cbxCardType1.SelectedIndex / 2) * 16));
    		    RetValue = P180X.SetChannelConfig(channel, config);
    		    RetValue = P180X.DelayUs(23);
    		    RetValue = P180X.AdsPolling(fbuffer1,(short)(nudSamplingAmount.Value));
    		    PictureBox_DrawLines(pbxShow1, Pens.Red, fbuffer1, 0, (int)nudSamplingAmount.Value, InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] * (1 << (cbxInputRange1.SelectedIndex / 8)));
    	    }
        }
        /// <summary>
        /// Handles both card-type boxes. Whichever one changes, both lists are rebuilt and both
        /// range selections reset to 0, so changing one panel's card type also resets the other
        /// panel's range.
        /// </summary>
        private void cbxCardType_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxInputRange0.Items.Clear();
            cbxInputRange1.Items.Clear();
          // Types 0 and 1, and -1 before any selection, get this list. Its item order must match
          // InputRangeTable row 0, just as the else branch must match row 1.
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
        /// Draws through a temporary Graphics, so the control doesn't keep the graph and a later
        /// repaint of the box can erase it. LineData must hold at least StartNum + DataNum values.
        /// </summary>
        public void PictureBox_DrawLines(System.Windows.Forms.PictureBox Table, System.Drawing.Pen LineColor, float[] LineData, int StartNum, int DataNum, double Vrange)	
        {
            System.Drawing.Graphics g;
            g = Table.CreateGraphics();
            int i;
            PointF Org, Dst;
            Org = new PointF();
            Dst = new PointF();
            g.Clear(Table.BackColor);
            Org.X = 0;
            // The black axis at mid-height marks 0 V; integer division means height 170 gives y =
            // 85.
            Org.Y = Table.Height / 2;
            Dst.X = Table.Width;
            Dst.Y = Table.Height / 2;
            g.DrawLine(Pens.Black, Org.X, Org.Y, Dst.X, Dst.Y);

            // Spreads the samples across the width: 536 px and 200 samples give 2.68 px each, so
            // the last sample lands at 199 * 2.68 = 533.3, one step short of the right edge.
            double Xinterval = (double)Table.Width / DataNum;
            // Vrange fills the full picture height and 0 V sits mid-height. For example,
            // height 170 and Vrange 10 give 17 px per volt, so +5 V lands at y = 0.
            double Ymultiple = Table.Height / Vrange;
            double Yorg = Table.Height / 2;
            Org.X = 0;
            Org.Y = (float)(Yorg - (Ymultiple * LineData[StartNum]));



            // Each segment joins the previous point to the next one; with DataNum 1 the loop
            // doesn't run and only the axis is drawn.
            for (i = 1; i <= (DataNum - 1); i++)
            {
                Dst.X = (float)(Xinterval * i);
                Dst.Y = (float)(Yorg - (Ymultiple * LineData[i + StartNum]));
                g.DrawLine(LineColor, Org.X, Org.Y, Dst.X, Dst.Y);
                Org = Dst;
            }
            g.Dispose();

        }
        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            // Closes the driver opened in Form1_Load; btnExit_Click also reaches here through
            // Close.
            P180X.DriverClose();
        }

        private void btnExit_Click(object sender, EventArgs e)
        {
            this.Close();
        }
    }
}
