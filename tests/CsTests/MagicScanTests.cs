/*
 * Runs the MagicScan and pre-trigger forms and checks the blocks that their scans leave in the
 * code buffers. Pre-trigger tests drive repeated scans through Ui.Boxes, reading the buffer on
 * each timer tick and stopping or exiting at a set tick. Refusal tests set the lines to index 0 or
 * name one board twice.
 */
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using Xunit;

/// <summary>MagicScan (018) and pre-trigger scans (019).</summary>
public class MagicScanTests
{
    /// <summary>
    /// Only checks that a slice spans more than 100 codes, with no range check; an empty slice
    /// makes Max throw.
    /// </summary>
    static void AssertFilled(short[] codes, int start, int count)
    {
        var block = codes.Skip(start).Take(count).ToArray();
        Assert.True(block.Max() - block.Min() > 100, "block at " + start + " holds its channel's sine");
    }

    [Fact]
    public void ScansBothBoardsWithAveragingIntoTheirBlocks()
    {
        using (var f = Ui.Start<MagicScan.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxBlueLine0").SelectedIndex = 3;
            Ui.Find<NumericUpDown>(f, "nudAverage0").Value = 4;
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            var board0 = Ui.Field<short[]>(f, "fbuffer0");
            AssertFilled(board0, 0, 50);
            // Board 0's first block holds 50 filled codes and then 150 zeros up to the second
            // line's block at 200; board 1, with its averaging untouched, fills 200 codes.
            Assert.All(board0.Skip(50).Take(150), c => Assert.Equal(0, c));
            AssertFilled(board0, 200, 50);
            AssertFilled(Ui.Field<short[]>(f, "fbuffer1"), 0, 200);
        }
    }

    [Fact]
    public void ScanWithoutChannelIsRefused()
    {
        using (var f = Ui.Start<MagicScan.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxRedLine0").SelectedIndex = 0;
            Assert.Equal(new[] { "Please set active board 0 at least 1 scanning channel" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Assert.Equal("Active", Ui.Find<Button>(f, "btnActive").Text);
            Ui.Find<NumericUpDown>(f, "nudActiveBoard1").Value = 0;
            Assert.Equal(new[] { "Please active different board at the same time" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Assert.Equal("Active", Ui.Find<Button>(f, "btnActive").Text);
        }
    }

    [Fact]
    public void PreTriggerScansRepeatUntilStop()
    {
        using (var f = Ui.Start<Pre_trigger.Form1>())
        {
            var button = Ui.Find<Button>(f, "btnActive");
            // Each tick saves the first 200 codes as a string once the second block has data, so
            // two different strings prove a later scan refilled the buffer.
            var seen = new HashSet<string>();
            Assert.Empty(Ui.Boxes(button.PerformClick, tick =>
            {
                var codes = Ui.Field<short[]>(f, "fbuffer0");
                if (codes.Skip(200).Take(200).Any(c => c != 0)) seen.Add(string.Join(",", codes.Take(200)));
                if (tick == 6) Ui.Find<NumericUpDown>(f, "nudSamplingAmount0").Value = 1000;
                if (tick == 12) button.PerformClick();
            }));
            Assert.Equal("Active", button.Text);
            Assert.True(seen.Count >= 2, "each scan refills the blocks");
            var last = Ui.Field<short[]>(f, "fbuffer0");
            // After the amount moved to 1000 at tick 6, the final buffer holds 3000 codes.
            Assert.Equal(3000, last.Length);
            AssertFilled(last, 0, 200);
            AssertFilled(last, 200, 200);
        }
    }

    [Fact]
    public void PreTriggerAtTheLowestRateScansUntilExit()
    {
        using (var f = Ui.Start<Pre_trigger.Form1>())
        {
            var rate = Ui.Find<NumericUpDown>(f, "nudSamplingRate0");
            // Even at the slowest rate the control allows, Exit at tick 10 must end the run and
            // dispose the form; the buffer field is still read by reflection afterwards.
            rate.Value = rate.Minimum;
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive"), tick => { if (tick == 10) Ui.Click(f, "btnExit"); }));
            Assert.True(f.IsDisposed);
            AssertFilled(Ui.Field<short[]>(f, "fbuffer0"), 0, 200);
        }
    }

    [Fact]
    public void PreTriggerWithoutChannelIsRefused()
    {
        using (var f = Ui.Start<Pre_trigger.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxRedLine0").SelectedIndex = 0;
            Ui.Find<ComboBox>(f, "cbxBlueLine0").SelectedIndex = 0;
            Assert.Equal(new[] { "Please set active board 0 at least 1 scanning channel" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
        }
    }
}
