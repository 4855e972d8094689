/*
 * Turns on visual styles and GDI text rendering, then runs Form1 until that form closes.
 */
using System;
using System.Windows.Forms;

namespace Card_0_continuous_capture
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(new Form1());
        }
    }
}
