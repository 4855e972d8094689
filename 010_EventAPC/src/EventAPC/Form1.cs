/*
 * Drives a PISO-730 or PISO-730A digital I/O board through the PISODIO driver to demonstrate
 * interrupt-driven callbacks. On load the driver is initialised and boards of both types are
 * listed in one combo box. Choosing an entry sets the board number. The Active button then reads
 * the board's base address, registers MyApcFunction through EventAPC2 and installs the interrupt.
 * Simulate interrupt pulses a digital output, while the timer shows the callback count beside the
 * driver's interrupt count. STOP undoes the setup in reverse order, and closing the form closes
 * the driver.
 */
using System;
using System.Windows.Forms;

using System.Runtime.InteropServices;  //For Dllimport
using EventAPC_Ns;
using PISODIO_Ns;

namespace EventAPC
{
    public partial class Form1 : Form
    {
        public const UInt32 INFINITE = 0xFFFF;
        public const UInt32 WAIT_OBJECT_0 = 0;
        [DllImport("kernel32")]
        public static extern void Sleep(uint dwMilliseconds);
        [DllImport("kernel32")]
        public static extern UInt32 SleepEx(UInt32 dwMilliseconds, UInt32 bAlertable);
        [DllImport("kernel32")]
        public static extern UInt32 WaitForSingleObject(UInt32 hHandle, UInt32 dwMilliseconds);
        [DllImport("kernel32")]
        public static extern UInt32 CreateEvent(UInt32 lpEventAttributes, UInt32 bManualReset, UInt32 bInitialState, UInt32 lpName);
        [DllImport("kernel32")]
        public static extern UInt32 CloseHandle(UInt32 hObject);

        /// <summary>
        /// Base I/O address from GetConfigAddressSpace; every OutputByte call here is relative to
        /// it, so it only holds a board address after Active has run.
        /// </summary>
        private UInt32 wBaseAddr;
        private UInt16 wIrq;
        private UInt16 wSubVendor;
        private UInt16 wSubDevice;
        private UInt16 wSubAux;
        private UInt16 wSlotBus;
        private UInt16 wSlotDevice;
        private UInt16 wTotalBoards_PISO_730;
        private UInt16 wTotalBoards_PISO_730A;
        /// <summary>
        /// Board number within its own type, not the combo index, because PISO-730A entries are
        /// numbered after all PISO-730 entries.
        /// </summary>
        private UInt16 ActiveBoard;
        private UInt16 wInitialCode;
        private UInt32 dwIntCount;
        private UInt32 hEvent;
        private int ApcReg;
        /// <summary>
        /// Callback count: reset by Active, incremented by MyApcFunction, shown by the timer.
        /// </summary>
        private int wApcCount;
        /// <summary>
        /// Kept in a field so the delegate stays reachable while native code may call it; a
        /// delegate held only by a local could be garbage collected.
        /// </summary>
        EventAPC2.ApcCallback FuncAddress;

        public Form1()
        {
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            FuncAddress = new EventAPC_Ns.EventAPC2.ApcCallback(this.MyApcFunction);
            wInitialCode = PISODIO.DriverInit();
            if (wInitialCode != 0)
            {
                MessageBox.Show("Driver initialize error!!!");
                this.Close();
                return;
            }
            // Each type is searched with its own ID value, and PISO-730 entries are added first,
            // so the combo index runs across both types.
            if (PISODIO.SearchCard(out wTotalBoards_PISO_730, 0x800840) == 0)
            {
                for (int i = 0; i <= wTotalBoards_PISO_730 - 1; i++)
                {
                    cbxActiveBoard.Items.Add(Convert.ToString(i) + ": PISO-730");
                }
            }
            lblTotalBoard_PISO_730.Text = Convert.ToString(wTotalBoards_PISO_730);
            if (PISODIO.SearchCard(out wTotalBoards_PISO_730A, 0x800880) == 0)
            {
                for (int i = 0; i <= wTotalBoards_PISO_730A - 1; i++)
                {
                    cbxActiveBoard.Items.Add(Convert.ToString(i + wTotalBoards_PISO_730) + ": PISO-730A");
                }
            }
            lblTotalBoard_PISO_730A.Text = Convert.ToString(wTotalBoards_PISO_730A);
            // With no board of either type there is nothing to select, so the form closes.
            if ((wTotalBoards_PISO_730A + wTotalBoards_PISO_730) == 0)
            {
                MessageBox.Show("No PISO-730 & PISO-730A in your system");
                this.Close();
            }
        }

        private void btnActive_Click(object sender, EventArgs e)
        {
            UInt16 wRetVal;
            UInt16 wInterruptSource ;

            // The button text holds the state: Active sets the demo up, STOP tears it down.
            if (btnActive.Text == "Active")
            {
                lxbShow.Items.Clear();
                btnActive.Text = "STOP";
                wApcCount = 0;
                timer1.Start();

                //Event API
                wRetVal = PISODIO.GetConfigAddressSpace(ActiveBoard, out wBaseAddr, out wIrq, out wSubVendor, out wSubDevice, out wSubAux, out wSlotBus, out wSlotDevice);
                // Without the base address none of the later output calls can reach the board, so
                // setup stops here.
                if (wRetVal != 0)
                {
                    MessageBox.Show("Get Config-Address-Space Error !!");
                    this.Close();
                    return;
                }

                //Enable all DI/DO
                lxbShow.Items.Add("Enable all DI/DO");
                PISODIO.OutputByte(wBaseAddr, 1);
                // Clears the driver's interrupt count so it starts from zero along with wApcCount.
                PISODIO.IntResetCount();

                //Register APC
                ApcReg = EventAPC2.RegisterApcFunc(out hEvent, this.FuncAddress, 0);
                // A registration failure is only logged; setup still goes on to install the
                // interrupt.
                if (ApcReg != 0)
                    lxbShow.Items.Add("Register APC Error!!");
                else
                    lxbShow.Items.Add(" Register APC OK!!!") ;

                //Event API
                wInterruptSource = 0;
                // Installs the interrupt on the selected board with source 0; hEvent takes the
                // value IntInstall writes, and STOP later closes that handle.
                wRetVal = PISODIO.IntInstall(ActiveBoard, out hEvent, wInterruptSource, 1);
                if (wRetVal != 0)
                    lxbShow.Items.Add("Interrupt Install Error!!");
                else
                    lxbShow.Items.Add ("Interrupt Install OK!!");
                lxbShow.Items.Add("");
                lxbShow.Items.Add("Please click 'Simulate interrupt' Button to");
                lxbShow.Items.Add("send the HIGH and LOW to the DO-0 to generate the TRIGGER.");
                lxbShow.Items.Add("");
                lxbShow.Items.Add("The users can replace the internal-trigger by external-trigger.");
                // Pulses are only allowed once setup has run.
                btnInterrupt.Enabled = true;
            }
            else
            {
                // Teardown reverses setup: stop polling, block new pulses, remove the interrupt,
                // remove the APC, then close the event handle.
                timer1.Stop();
                btnInterrupt.Enabled = false;
                PISODIO.IntRemove();
                lxbShow.Items.Add("Remove Interrupt!!");
                EventAPC2.RemoveApcFunc(out hEvent);
                lxbShow.Items.Add("Remove APC!!");

                CloseHandle(hEvent);
                lxbShow.Items.Add("Remove Event!!");

                btnActive.Text = "Active";
            }
        }

        private void btnExit_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            PISODIO.DriverClose();
        }

        private void cbxActiveBoard_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Example: with 2 PISO-730 and 1 PISO-730A boards, index 1 gives ActiveBoard 1, while
            // index 2 takes the else branch and gives ActiveBoard 2 - 2 = 0. The chosen type is
            // searched again first, refreshing its count.
            if (cbxActiveBoard.SelectedIndex <= (wTotalBoards_PISO_730 - 1))
            {
                PISODIO.SearchCard(out wTotalBoards_PISO_730, 0x800840);
                ActiveBoard = (UInt16)(cbxActiveBoard.SelectedIndex);
            }
            else
            {
                PISODIO.SearchCard(out wTotalBoards_PISO_730A, 0x800880);
                ActiveBoard = (UInt16)(cbxActiveBoard.SelectedIndex - wTotalBoards_PISO_730);
            }
            btnActive.Enabled = true;
        }

        private void timer1_Tick(object sender, EventArgs e)
        {
            //Read Interrupt Count
            PISODIO.IntGetCount(out dwIntCount);
            lblTimes.Text = Convert.ToString(wApcCount);
            lblInterruptTimes.Text = Convert.ToString(dwIntCount);
        }

        private void btnInterrupt_Click(object sender, EventArgs e)
        {
            lxbShow.Items.Add(" ");

            lxbShow.Items.Add("   Output 0x01 to DO-0");
            // Writing 1 then 0 to the port at wBaseAddr + 200 gives DO-0 a high-then-low pulse;
            // with CON2 wired to CON3, as the list box asks, that pulse is the trigger.
            PISODIO.OutputByte(wBaseAddr + 200, 1);
            lxbShow.Items.Add("   Output 0x00 to DO-0");
            PISODIO.OutputByte(wBaseAddr + 200, 0);
        }

        //Callback Funcion for Interrupt
        public void MyApcFunction(int Param)
        {
            // Only counts calls and ignores Param; timer1_Tick reads the count.
            wApcCount += 1;
        }


    }
}
