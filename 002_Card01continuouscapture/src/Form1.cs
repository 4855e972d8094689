/*
 * Drives two PCI-180X cards from one window. On load it opens the driver and fills the combo
 * boxes. The Active button turns each card's controls into channel-status, gain and pen arrays
 * through GetChConfig, starts a scan on each card, then loops on the UI thread reading both cards
 * and plotting every selected channel in its pen color. The arrays and counts GetChConfig fills
 * are shared fields that btnActive_Click then uses to size buffers, start the scans and draw. The
 * loop ends on a status of 8 from either card or when a second click sets the button text back to
 * "Active", and both cards are then stopped; closing the form closes the driver.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
namespace Card_0_1_continuous_capture
{
    public partial class Form1 : Form
    {
        public Form1()
        {
            // Only builds the controls; the driver is opened later, in Form1_Load.
            InitializeComponent();
        }
        // ======================================================================= 
        // - 宣告卡片變數 
        // ======================================================================= 
        short TotalBoard;                       //存取卡片數 : Get how many boards plug inputs 
        //
        //回覆代碼宣告變數 
        short RetValue;                         //宣告接收 P180X.dll 函式回傳的錯誤代碼 : Define the return from P180X.dll functions
        // 
        //資料暫存陣列變數 
        short[] fbuffer0;                       //資料暫存陣列(線性):取樣資料儲存陣列
        /// <summary>
        /// fbuffer0 and fbuffer1 are the two buffers handed to Card0_ReadStatus, and only fbuffer1
        /// is drawn; both are reallocated on each Active click to nudSamplingAmount0 × ChScanNum0
        /// values.
        /// </summary>
        short[] fbuffer1;                       //資料暫存陣列(波形):取樣資料儲存陣列
        /// <summary>
        /// fbuffer2 and fbuffer3 play the same roles for card 1, with fbuffer3 the one drawn, sized
        /// from nudSamplingAmount1 × ChScanNum1.
        /// </summary>
        short[] fbuffer2;                       //資料暫存陣列(線性):取樣資料儲存陣列
        short[] fbuffer3;                       //資料暫存陣列(波形):取樣資料儲存陣列 

        //取樣通道配置陣列宣告(Card 0)
        short[] ChannelStatus0 = new short[32];    //CStatus:設定通道取樣 (0:不取樣 1:取樣)
        /// <summary>
        /// Holds the InputRange code from GetChConfig for a selected channel and 0 for the rest;
        /// codes for the two H-type cards are the range index plus 16.
        /// </summary>
        short[] config0 = new short[32];           //CConfig:設定通道配置，包含取樣模式、增益
        /// <summary>
        /// Entries are assigned only for selected channels, and the drawing loop reads only entries
        /// whose ChannelStatus0 is 1.
        /// </summary>
        Pen[] ChannelColor0 = new Pen[32];         //各通道畫線顏色
        /// <summary>
        /// Counts the color boxes that name a channel, so it is 0 to 3; zero blocks the scan and
        /// the count multiplies the per-channel sample count when buffers are sized.
        /// </summary>
        short ChScanNum0;

        //取樣通道配置陣列宣告(Card 1)
        short[] ChannelStatus1 = new short[32];    //CStatus:設定通道取樣 (0:不取樣 1:取樣)
        /// <summary>
        /// Same roles as config0, ChannelColor0 and ChScanNum0, for the second card.
        /// </summary>
        short[] config1 = new short[32];           //CConfig:設定通道配置，包含取樣模式、增益
        Pen[] ChannelColor1 = new Pen[32];         //各通道畫線顏色
        short ChScanNum1;

        //其他變數
        short SamplingRate;                     //設定AD轉換速率
        /// <summary>
        /// Copied from the amount boxes when the scans start; the drawing loop uses them as the
        /// length of each channel's block in the buffer.
        /// </summary>
        short SamplingAmount0;                  //設定AD轉換取樣次數/通道
        short SamplingAmount1;                  //設定AD轉換取樣次數/通道
        /// <summary>
        /// Written by each ReadStatus pass; a value of 8 from either card ends the polling loop.
        /// </summary>
        short Status0;                          //取樣狀態
        short Status1;                          //取樣狀態
        /// <summary>
        /// Both ReadStatus calls write these, card 1's after card 0's in the same pass.
        /// </summary>
        int Taken;                              //已取樣次數
        int Remaining;                          //剩餘次數

        /// <summary>
        /// Row is card type index / 2, so the two L types use row 0 and the two H types row 1;
        /// column is the range combo index. The labels halve the value for bipolar indices 0..7 and
        /// keep it whole for 8..11, e.g. L index 4 gives 20 / 2 = 10 V, L index 9 gives 2.5 / 2 × 2
        /// = 2.5 V.
        /// </summary>
        double[][] InputRangeTable = new double[2][]     //增益參考表：row:0-L 型卡:1-H 型卡：col:0-11電壓範圍
        {
            new double[]{ 10, 5, 2.5, 1.25 ,20, 10, 5, 2.5, 5, 2.5, 1.25, .625 },
            new double[]{ 10, 1, .1, .01, 20 ,2, .2, .02, 5, .5, .05, .005 }
        };
        private void Form1_Load(object sender, EventArgs e)
        {
            //Initial the PCI-180X devices 
            if (p180x_Ns.P180X.DriverInit(out TotalBoard) != 0)
            {
                // A nonzero return from DriverInit means the driver could not start, so the form
                // closes before any control is filled.
                MessageBox.Show("PCI-180X INITIAL ERROR!!");
                Close();
                return;
            }
            else if (TotalBoard < 2)
            {
                MessageBox.Show("Please plug at least 2 PCI-180X !!");
                // No return follows here, so the lines below still run with the board count that
                // was found.
                Close();
            }
            lblTotalBoard.Text = TotalBoard.ToString();
            // Board numbers run 0 to TotalBoard − 1. nudActiveBoard0 is disabled at its default of
            // 0 and nudActiveBoard1 starts at 1, so boards 0 and 1 are used.
            nudActiveBoard0.Maximum = TotalBoard - 1;
            nudActiveBoard0.Minimum = 0;
            nudActiveBoard1.Maximum = TotalBoard - 1;
            nudActiveBoard1.Minimum = 0;

            // Moving from -1 fires cbxCardType_SelectedIndexChanged, which refills both range
            // lists and selects index 0 in each; the second assignment fires it once more.
            cbxCardType0.SelectedIndex = 0;
            cbxCardType1.SelectedIndex = 0;

            //init combo boxes
            cbxJP1Setting0.SelectedIndex = 0;
            // Each JP1 assignment fires its handler, which builds the red, blue and green channel
            // lists and already selects channel 0 for red.
            cbxJP1Setting1.SelectedIndex = 0;
            cbxRedLine0.SelectedIndex = 1;
            cbxRedLine1.SelectedIndex = 1;
        }
        public void GetChConfig()
        {
            short InputRange;                               //a index for selcted input range
            // Clears all 32 slots and both counts, so channels picked on an earlier run do not
            // stay in the scan.
            for (int count = 0; count <= 31; count++)       //initial all channel status as 0
            {
                ChannelStatus0[count] = 0;
                config0[count] = 0;
                ChannelStatus1[count] = 0;
                config1[count] = 0;
            }
            ChScanNum0 = 0;
            ChScanNum1 = 0;
            ////取得選取輸入範圍「index 0 ~ 11」 : Card 0 and Card 1 are the same 
            InputRange = (short)(cbxInputRange0.SelectedIndex + (cbxCardType0.SelectedIndex / 2) * 16);

            //取得紅色範圍通道
            if (cbxRedLine0.SelectedIndex > 0)           //製作掃描通道 : Update scanning channels
            {
                // Combo index k means channel k − 1 because index 0 is "EMPTY", so "Channel  3"
                // sits at index 4. InputRange is the range index plus 16 for H types: type index 2
                // with range 5 gives 2 / 2 × 16 + 5 = 21, and type index 1 with range 5 gives 5.
                ChannelStatus0[cbxRedLine0.SelectedIndex - 1] = 1;                           //指定選取之頻道，並將該頻道狀態代碼為 1 => 使用
                config0[cbxRedLine0.SelectedIndex - 1] = InputRange;                         //指定選取之頻道的增益配置
                ChannelColor0[cbxRedLine0.SelectedIndex - 1] = Pens.Red;
                // The count rises once per box, not per distinct channel: red and blue both on
                // channel 2 count 2 while only one status slot is set.
                ChScanNum0++;
            }
            //取得藍色範圍通道
            if (cbxBlueLine0.SelectedIndex > 0)           //製作掃描通道 : Update scanning channels
            {
                // Blue runs after red, so when both name one channel its pen ends up blue; green
                // runs last and would win over both.
                ChannelStatus0[cbxBlueLine0.SelectedIndex - 1] = 1;                           //指定選取之頻道，並將該頻道狀態代碼為 1 => 使用
                config0[cbxBlueLine0.SelectedIndex - 1] = InputRange;                         //指定選取之頻道的增益配置
                ChannelColor0[cbxBlueLine0.SelectedIndex - 1] = Pens.Blue;
                ChScanNum0++;
            }
            //取得綠色範圍通道
            if (cbxGreenLine0.SelectedIndex > 0)           //製作掃描通道 : Update scanning channels
            {
                ChannelStatus0[cbxGreenLine0.SelectedIndex - 1] = 1;                           //指定選取之頻道，並將該頻道狀態代碼為 1 => 使用
                config0[cbxGreenLine0.SelectedIndex - 1] = InputRange;                         //指定選取之頻道的增益配置
                ChannelColor0[cbxGreenLine0.SelectedIndex - 1] = Pens.DarkGreen;
                ChScanNum0++;
            }

            ////取得選取輸入範圍「index 0 ~ 11」 
            InputRange = (short)(cbxInputRange1.SelectedIndex + (cbxCardType1.SelectedIndex / 2) * 16);

            //取得紅色範圍通道
            if (cbxRedLine1.SelectedIndex > 0)           //製作掃描通道 : Update scanning channels
            {
                // Card 1's InputRange comes from its own type and range boxes with the same
                // formula.
                ChannelStatus1[cbxRedLine1.SelectedIndex - 1] = 1;                           //指定選取之頻道，並將該頻道狀態代碼為 1 => 使用
                config1[cbxRedLine1.SelectedIndex - 1] = InputRange;                         //指定選取之頻道的增益配置
                ChannelColor1[cbxRedLine1.SelectedIndex - 1] = Pens.Red;
                ChScanNum1++;
            }
            //取得藍色範圍通道
            if (cbxBlueLine1.SelectedIndex > 0)           //製作掃描通道 : Update scanning channels
            {
                ChannelStatus1[cbxBlueLine1.SelectedIndex - 1] = 1;                           //指定選取之頻道，並將該頻道狀態代碼為 1 => 使用
                config1[cbxBlueLine1.SelectedIndex - 1] = InputRange;                         //指定選取之頻道的增益配置
                ChannelColor1[cbxBlueLine1.SelectedIndex - 1] = Pens.Blue;
                ChScanNum1++;
            }
            //取得綠色範圍通道
            if (cbxGreenLine1.SelectedIndex > 0)           //製作掃描通道 : Update scanning channels
            {
                ChannelStatus1[cbxGreenLine1.SelectedIndex - 1] = 1;                           //指定選取之頻道，並將該頻道狀態代碼為 1 => 使用
                config1[cbxGreenLine1.SelectedIndex - 1] = InputRange;                         //指定選取之頻道的增益配置
                ChannelColor1[cbxGreenLine1.SelectedIndex - 1] = Pens.DarkGreen;
                ChScanNum1++;
            }

        }
        //============================================================================== 
        // 在 Picture Box 上面劃線 
        //============================================================================== 
        public void PictureBox_DrawLines(PictureBox Table, Pen LineColor, short[] LineData, int StartNum, int DataNum)
        {
            // Paints straight onto the control through CreateGraphics, so nothing is kept by the
            // PictureBox and a repaint erases it; callers clear the box before each set of traces.
            // Reads DataNum values starting at LineData[StartNum].
            Graphics grfx;
            int cnt;
            PointF p1;
            PointF p2;
            grfx = Table.CreateGraphics();
            p1 = new PointF();
            p2 = new PointF();
            // 畫零點參考線 
            p1.X = 0;
            // A black horizontal line across the middle height, drawn whatever the range.
            p1.Y = Table.Height / 2;
            p2.X = Table.Width;
            p2.Y = Table.Height / 2;
            grfx.DrawLine(Pens.Black, p1.X, p1.Y, p2.X, p2.Y);
            //對畫面的長寬比進行分析 
            double PointCross = (double)Table.Width / DataNum;           //X 軸格點距離 
            // Readings 0..4095 map to Y = height × (4095 − value) / 4095, so 4095 is the top edge
            // and 0 the bottom. With 540 × 208 and 200 samples: 2.7 px per sample, and 2048 lands
            // near y 104.
            double PointDist = (double)Table.Height / 4095;              //Y 軸格點距離 
            //開始在畫面上劃線 
            p1.X = 0;
            p1.Y = (float)((PointDist * (4095 - LineData[StartNum])));
            // Draws DataNum − 1 segments, the last ending at LineData[StartNum + DataNum − 1];
            // with DataNum 1 only the middle line appears.
            for (cnt = 1; cnt <= DataNum - 1; cnt++)
            {
                p2.X = (float)((PointCross * cnt));
                p2.Y = (float)((PointDist * (4095 - LineData[cnt + StartNum])));
                grfx.DrawLine(LineColor, p1.X, p1.Y, p2.X, p2.Y);
                // PointF is a struct, so this copies the end point to start the next segment.
                p1 = p2;
            }
            // Releases the Graphics that CreateGraphics opened.
            grfx.Dispose();
        }
        /// <summary>
        /// Both type boxes share this handler and it rebuilds both lists, so changing either card's
        /// type resets both cards' ranges to index 0. Type indices 0 and 1 get the L list, 2 and 3
        /// the H list.
        /// </summary>
        private void cbxCardType_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxInputRange0.Items.Clear();
            cbxInputRange1.Items.Clear();


            if (cbxCardType0.SelectedIndex < 2)
            {
                //顯示 L 型卡之增益表
                cbxInputRange0.Items.Add("    -5 ~ +5");     //index =  0
                // Item order follows InputRangeTable row 0: each bipolar label is half the table
                // value, each 0-based label the whole value.
                cbxInputRange0.Items.Add("  -2.5 ~ +2.5");   //index =  1 
                cbxInputRange0.Items.Add(" -1.25 ~ +1.25");  //index =  2 
                cbxInputRange0.Items.Add("-0.625 ~ +0.625"); //index =  3 
                cbxInputRange0.Items.Add("   -10 ~ +10");    //index =  4 
                cbxInputRange0.Items.Add("    -5 ~ +5");     //index =  5 
                cbxInputRange0.Items.Add("  -2.5 ~ +2.5");   //index =  6 
                cbxInputRange0.Items.Add(" -1.25 ~ +1.25");  //index =  7 
                cbxInputRange0.Items.Add("     0 ~ +5");     //index =  8 
                cbxInputRange0.Items.Add("     0 ~ +2.5");   //index =  9 
                cbxInputRange0.Items.Add("     0 ~ +1.25");  //index = 10
                cbxInputRange0.Items.Add("     0 ~ +0.625"); //index = 11

            }
            else
            {

                //顯示 H 型卡之增益表
                cbxInputRange0.Items.Add("    -5 ~ +5");       //index =  0
                // Item order follows InputRangeTable row 1 in the same way, e.g. index 1 is 1 / 2
                // = 0.5 V.
                cbxInputRange0.Items.Add("  -0.5 ~ +0.5");     //index =  1 
                cbxInputRange0.Items.Add(" -0.05 ~ +0.05");    //index =  2 
                cbxInputRange0.Items.Add("-0.005 ~ +0.005");   //index =  3 
                cbxInputRange0.Items.Add("   -10 ~ +10");      //index =  4 
                cbxInputRange0.Items.Add("    -1 ~ +1");       //index =  5 
                cbxInputRange0.Items.Add("  -0.1 ~ +0.1");     //index =  6 
                cbxInputRange0.Items.Add(" -0.01 ~ +0.01");   //index =  7 
                cbxInputRange0.Items.Add("     0 ~ +5");       //index =  8 
                cbxInputRange0.Items.Add("     0 ~ 0.5");      //index =  9 
                cbxInputRange0.Items.Add("     0 ~ 0.05");     //index = 10
                cbxInputRange0.Items.Add("     0 ~ 0.005");    //index = 11
            }

            if (cbxCardType1.SelectedIndex < 2)
            {
                //顯示 L 型卡之增益表
                cbxInputRange1.Items.Add("    -5 ~ +5");     //index =  0
                cbxInputRange1.Items.Add("  -2.5 ~ +2.5");   //index =  1 
                cbxInputRange1.Items.Add(" -1.25 ~ +1.25");  //index =  2 
                cbxInputRange1.Items.Add("-0.625 ~ +0.625"); //index =  3 
                cbxInputRange1.Items.Add("   -10 ~ +10");    //index =  4 
                cbxInputRange1.Items.Add("    -5 ~ +5");     //index =  5 
                cbxInputRange1.Items.Add("  -2.5 ~ +2.5");   //index =  6 
                cbxInputRange1.Items.Add(" -1.25 ~ +1.25");  //index =  7 
                cbxInputRange1.Items.Add("     0 ~ +5");     //index =  8 
                cbxInputRange1.Items.Add("     0 ~ +2.5");   //index =  9 
                cbxInputRange1.Items.Add("     0 ~ +1.25");  //index = 10
                cbxInputRange1.Items.Add("     0 ~ +0.625"); //index = 11

            }
            else
            {

                //顯示 H 型卡之增益表
                cbxInputRange1.Items.Add("    -5 ~ +5");       //index =  0
                cbxInputRange1.Items.Add("  -0.5 ~ +0.5");     //index =  1 
                cbxInputRange1.Items.Add(" -0.05 ~ +0.05");    //index =  2 
                cbxInputRange1.Items.Add("-0.005 ~ +0.005");   //index =  3 
                cbxInputRange1.Items.Add("   -10 ~ +10");      //index =  4 
                cbxInputRange1.Items.Add("    -1 ~ +1");       //index =  5 
                cbxInputRange1.Items.Add("  -0.1 ~ +0.1");     //index =  6 
                cbxInputRange1.Items.Add(" -0.01 ~ +0.01");   //index =  7 
                cbxInputRange1.Items.Add("     0 ~ +5");       //index =  8 
                cbxInputRange1.Items.Add("     0 ~ 0.5");      //index =  9 
                cbxInputRange1.Items.Add("     0 ~ 0.05");     //index = 10
                cbxInputRange1.Items.Add("     0 ~ 0.005");    //index = 11
            }
            // Clearing the items leaves SelectedIndex at -1, which would make GetChConfig build a
            // negative range code and the label code index InputRangeTable at -1.
            cbxInputRange0.SelectedIndex = 0;
            cbxInputRange1.SelectedIndex = 0;
        }

        /// <summary>
        /// Rebuilds the three channel lists with "EMPTY" at index 0. Single-End (index 0) loops i ≤
        /// 15, giving channels 0..15; Differential (index 1) loops i ≤ 7, giving 0..7.
        /// </summary>
        private void cbxJP1Setting0_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxRedLine0.Items.Clear();
            cbxBlueLine0.Items.Clear();
            cbxGreenLine0.Items.Clear();

            cbxRedLine0.Items.Add("EMPTY");
            cbxBlueLine0.Items.Add("EMPTY");
            cbxGreenLine0.Items.Add("EMPTY");


            for (int i = 0; i <= (15 - (8 * (cbxJP1Setting0.SelectedIndex))); i++)
            {
                cbxRedLine0.Items.Add("Channel  " + i.ToString());
                cbxBlueLine0.Items.Add("Channel  " + i.ToString());
                cbxGreenLine0.Items.Add("Channel  " + i.ToString());
            }
            // Defaults to one channel: red on channel 0, blue and green empty.
            cbxRedLine0.SelectedIndex = 1;
            cbxBlueLine0.SelectedIndex = 0;
            cbxGreenLine0.SelectedIndex = 0;
        }

        /// <summary>
        /// Same list rebuild for card 1's red, blue and green boxes.
        /// </summary>
        private void cbxJP1Setting1_SelectedIndexChanged(object sender, EventArgs e)
        {
            cbxRedLine1.Items.Clear();
            cbxBlueLine1.Items.Clear();
            cbxGreenLine1.Items.Clear();

            cbxRedLine1.Items.Add("EMPTY");
            cbxBlueLine1.Items.Add("EMPTY");
            cbxGreenLine1.Items.Add("EMPTY");


            for (int i = 0; i <= (15 - (8 * (cbxJP1Setting1.SelectedIndex))); i++)
            {
                cbxRedLine1.Items.Add("Channel  " + i.ToString());
                cbxBlueLine1.Items.Add("Channel  " + i.ToString());
                cbxGreenLine1.Items.Add("Channel  " + i.ToString());
            }
            cbxRedLine1.SelectedIndex = 1;
            cbxBlueLine1.SelectedIndex = 0;
            cbxGreenLine1.SelectedIndex = 0;
        }

        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            // Runs for every close, including the Exit button and a close from Form1_Load.
            p180x_Ns.P180X.DriverClose();      //Close all featured sub systems of PCI-180X device.
        }

        private void btnExit_Click(object sender, EventArgs e)
        {
            // Close raises FormClosed, which closes the driver.
            Close();
        }

        private void btnActive_Click(object sender, EventArgs e)
        {
            // The button text is the run flag: "Stop" means the polling loop below keeps going.
            if (btnActive.Text == "Active")
            {
                btnActive.Text = "Stop";
            }
            else
            {
                btnActive.Text = "Active";
                // A click during a run lands here from the loop's DoEvents; the first call, still
                // on the stack, sees the new text at its loop test and stops both cards.
                return;
            }
            // The instruction text box sits in card 0's group at the same place and size as
            // pbxShow0, so it is hidden before plotting; DoEvents lets that repaint happen now.
            txbConnectInfo.Visible = false;
            Application.DoEvents();
            //設定模式參數 
            int Num, i;
            GetChConfig();
            // Every early exit from here on puts the text back to "Active", since no loop will do
            // it.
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
            // One slot per sample per selected channel, e.g. 200 samples × 2 channels = 400
            // shorts.
            fbuffer0 = new short[(int)(nudSamplingAmount0.Value * ChScanNum0)];         //宣告設定資料
            fbuffer1 = new short[(int)(nudSamplingAmount0.Value * ChScanNum0)];         //宣告設定資料
            fbuffer2 = new short[(int)(nudSamplingAmount1.Value * ChScanNum1)];         //宣告設定資料
            fbuffer3 = new short[(int)(nudSamplingAmount1.Value * ChScanNum1)];         //宣告設定資料 

            // Card 0 is bound to the board in nudActiveBoard0 before its range labels are written
            // and its scan is started.
            RetValue = p180x_Ns.P180X.ActiveBoard((short)nudActiveBoard0.Value);     //Active Board
            if (RetValue != 0)
            {
                MessageBox.Show("Can't active" + nudActiveBoard0.Value.ToString());
                btnActive.Text = "Active";
                return;
            }
            // 在邊緣依板卡寫上增益標示 
            //輸出範圍電壓資訊 ： outputs voltage range
            lblBoardVUp0.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2 * (1 << (cbxInputRange0.SelectedIndex / 8))).ToString() + " V";
            // The upper label above is the table value halved, then doubled for indices 8..11 by 1
            // << (index / 8). Indices below 8 are bipolar, so the lower label is its negative and
            // the middle reads 0V; otherwise the lower label is 0V and the middle is blank.
            if (cbxInputRange0.SelectedIndex < 8)    //is bipolar 
            {
                lblBoardVDown0.Text = (InputRangeTable[cbxCardType0.SelectedIndex / 2][cbxInputRange0.SelectedIndex] / 2 * (1 << (cbxInputRange0.SelectedIndex / 8)) * -1).ToString() + " V";
                lblVcenter0.Text = "0V";
            }
            else  // is single
            {
                lblBoardVDown0.Text = "0V";
                lblVcenter0.Text = "";
            }
            //*************是時候進行資料擷取動作了*********************
            SamplingRate = (short)(8000 / nudSamplingRate0.Value);         //AD 轉換速率
            // SamplingRate above is 8000 divided by the kHz box, truncated to short: 1 gives 8000,
            // 40 gives 200, 3 gives 2666.
            SamplingAmount0 = (short)nudSamplingAmount0.Value;             //AD 轉換次數 ->取樣次數 Samples 
            // A nonzero code means card 0 did not start, so nothing needs stopping yet.
            RetValue = p180x_Ns.P180X.Card0_StartScan(SamplingRate, ChannelStatus0, config0, SamplingAmount0);
            if (RetValue != 0)
            {
                MessageBox.Show("The Return Error Code = " + RetValue.ToString());
                btnActive.Text = "Active";
                return;
            }
            //----------------------Card 1--------------------------
            RetValue = p180x_Ns.P180X.ActiveBoard((short)nudActiveBoard1.Value);     //Active Board
            // Card 1 is bound only after card 0's scan has been started.
            if (RetValue != 0)
            {
                MessageBox.Show("Can't active" + nudActiveBoard1.Value.ToString());
                btnActive.Text = "Active";
                return;
            }
            // 在邊緣依板卡寫上增益標示 
            //輸出範圍電壓資訊 ： outputs voltage range
            lblBoardVUp1.Text = (InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8))).ToString() + " V";
            if (cbxInputRange1.SelectedIndex < 8)    //is bipolar 
            {
                lblBoardVDown1.Text = (InputRangeTable[cbxCardType1.SelectedIndex / 2][cbxInputRange1.SelectedIndex] / 2 * (1 << (cbxInputRange1.SelectedIndex / 8)) * -1).ToString() + " V";
                lblVcenter1.Text = "0V";
            }
            else  // is single
            {
                lblBoardVDown1.Text = "0V";
                lblVcenter1.Text = "";
            }
            //*************是時候進行資料擷取動作了*********************
            SamplingRate = (short)(8000 / nudSamplingRate1.Value);          //AD 轉換速率
            SamplingAmount1 = (short)nudSamplingAmount1.Value;              //AD 轉換次數 ->取樣次數 Samples 
            // SamplingRate now holds card 1's value; card 0 was already given its own in
            // Card0_StartScan.
            RetValue = p180x_Ns.P180X.Card1_StartScan(SamplingRate, ChannelStatus1, config1, SamplingAmount1);
            if (RetValue != 0)
            {
                MessageBox.Show("The Return Error Code = " + RetValue.ToString());
                // Card 0 is already scanning at this point, so it is stopped before returning.
                p180x_Ns.P180X.Card0_Stop();
                btnActive.Text = "Active";
                return;
            }
            // Polls both cards in turn on the UI thread until a status of 8 or a changed button
            // text.
            do
            {
                RetValue = p180x_Ns.P180X.Card0_ReadStatus(fbuffer0, fbuffer1, out Taken, out Remaining, out Status0);
                if (RetValue == 0)
                {
                    // Traces drawn by PictureBox_DrawLines are not kept, so the box is wiped with
                    // its back color before each redraw.
                    using (Graphics g0 = pbxShow0.CreateGraphics()) g0.Clear(pbxShow0.BackColor);         //清除畫面 
                    Num = 0;
                    
                    //對要取樣的模式做題示性動作 
                    for (i = 0; i <= 31; i++)
                    {
                        if (ChannelStatus0[i] == 1)
                        {
                            // Num is the position among selected channels in ascending channel
                            // order, and each channel's block starts at SamplingAmount0 × Num:
                            // channels 0 and 3 with 200 samples read fbuffer1 from 0 and from 200.
                            PictureBox_DrawLines(pbxShow0, ChannelColor0[i], fbuffer1, SamplingAmount0 * Num, SamplingAmount0);  //將結果畫面表格化 

                            Num = Num + 1;
                        }
                    }

                    // Lets Stop and Exit clicks, and repaints, be handled while this loop holds
                    // the UI thread. Exit has closed the driver and disposed the form, so nothing
                    // is left to stop or draw.
                    Application.DoEvents();
                    if (IsDisposed) return;
                    // 輸出結果 
                }
                else if (Status0 == 8)
                {
                    // Shows the status only; the loop test then ends the run after card 1's read
                    // in this pass.
                    MessageBox.Show("The Return Error Code = " + Status0.ToString());
                }

                // Card 1 is read in every pass whatever card 0's read returned.
                RetValue = p180x_Ns.P180X.Card1_ReadStatus(fbuffer2, fbuffer3, out Taken, out Remaining, out Status1);
                if (RetValue == 0)
                {
                    using (Graphics g1 = pbxShow1.CreateGraphics()) g1.Clear(pbxShow1.BackColor);         //清除畫面 
                    Num = 0;

                    //對要取樣的模式做題示性動作 
                    for (i = 0; i <= 31; i++)
                    {
                        if (ChannelStatus1[i] == 1)
                        {
                            // Same block layout as card 0, read from fbuffer3.
                            PictureBox_DrawLines(pbxShow1, ChannelColor1[i], fbuffer3, SamplingAmount1 * Num, SamplingAmount1);  //將結果畫面表格化 
                            Num = Num + 1;
                        }

                    }

                    Application.DoEvents();
                    // Same check as after card 0's drawing: the form may have closed during
                    // DoEvents.
                    if (IsDisposed) return;
                    // 輸出結果 

                }
                else if (Status1 == 8)
                {
                    // Status 8 from card 1 also ends the loop at the test below.
                    MessageBox.Show("The Return Error Code = " + Status1.ToString());
                }
            } while (!(Status0 == 8 || Status1 == 8 || (btnActive.Text != "Stop")));
            // Both cards are stopped however the loop ended, and the text is set back so the next
            // click starts a new run.
            p180x_Ns.P180X.Card0_Stop();                              //取樣完成，停止 A/D 轉換 
            p180x_Ns.P180X.Card1_Stop();                              //取樣完成，停止 A/D 轉換 
            btnActive.Text = "Active";
        }
    }
}
