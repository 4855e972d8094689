/*
 * Runs the interrupt form on the third listed board and simulates three interrupts, checking that
 * both counters rise together each time. It then stops the run and checks the removal message.
 */
using System;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using Xunit;
using EventAPC;

public class EventAPCTests
{
    /// <summary>
    /// Keeps the message loop running for the given time, sleeping 10 ms between passes, so updates
    /// that reach the form after an interrupt show before the labels are read.
    /// </summary>
    static void Pump(int milliseconds)
    {
        var until = DateTime.Now.AddMilliseconds(milliseconds);
        while (DateTime.Now < until) { Application.DoEvents(); Thread.Sleep(10); }
    }

    [Fact]
    public void CountsEachSimulatedInterruptUntilStop()
    {
        using (var f = Ui.Start<Form1>())
        {
            var boards = Ui.Find<ComboBox>(f, "cbxActiveBoard");
            Assert.Equal(new[] { "0: PISO-730", "1: PISO-730", "2: PISO-730A", "3: PISO-730A" }, boards.Items.Cast<string>());
            boards.SelectedIndex = 2;
            Ui.Click(f, "btnActive");
            var shown = Ui.Find<ListBox>(f, "lxbShow").Items;
            Assert.Contains(" Register APC OK!!!", shown.Cast<string>());
            Assert.Contains("Interrupt Install OK!!", shown.Cast<string>());
            for (int i = 1; i <= 3; i++)
            {
                Ui.Click(f, "btnInterrupt");
                Pump(300);
                Assert.Equal(i.ToString(), Ui.Find<Label>(f, "lblTimes").Text);
                Assert.Equal(i.ToString(), Ui.Find<Label>(f, "lblInterruptTimes").Text);
            }
            Ui.Click(f, "btnActive");
            Assert.Equal("Remove Event!!", shown[shown.Count - 1]);
        }
    }
}
