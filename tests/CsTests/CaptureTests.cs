/*
 * Runs the two-card and one-card continuous capture forms and the Function A form, and checks the
 * codes left in their buffers. Captures that run until stopped go through Ui.Boxes, where the
 * first click starts and an onTick callback clicks again or clicks Exit at a set tick. Each form
 * also gets a refusal test with its first line at index 0, after which the button must still read
 * Active.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;

/// <summary>Continuous capture (002, 003) and Function A (014) on the PCI-180X stand-in.</summary>
public class CaptureTests
{
    /// <summary>
    /// Passes when a slice lies within 0 to 4095 and spans more than 1000 codes, so it holds a
    /// swinging input; start 50, count 50 checks the second half of a 100-code buffer. An empty
    /// slice makes Max throw.
    /// </summary>
    static void AssertSine(short[] codes, int start, int count)
    {
        var block = codes.Skip(start).Take(count).ToArray();
        Assert.All(block, c => Assert.InRange(c, (short)0, (short)4095));
        Assert.True(block.Max() - block.Min() > 1000, "block at " + start + " holds its input's sine");
    }

    [Fact]
    public void TwoCardsListChannelsByJumperAndCaptureUntilStop()
    {
        using (var f = Ui.Start<Card_0_1_continuous_capture.Form1>())
        {
            Assert.Equal("2", Ui.Find<Label>(f, "lblTotalBoard").Text);
            var red = Ui.Find<ComboBox>(f, "cbxRedLine0");
            // Red line lists 17 entries, and 9 after the jumper setting changes; entry 8 reading
            // Channel 7 puts one entry ahead of the channels.
            Assert.Equal(17, red.Items.Count);
            Ui.Find<ComboBox>(f, "cbxJP1Setting0").SelectedIndex = 1;
            Assert.Equal(9, red.Items.Count);
            Assert.Equal("Channel  7", red.Items[8]);
            Ui.Find<ComboBox>(f, "cbxBlueLine0").SelectedIndex = 4;
            Ui.Find<NumericUpDown>(f, "nudSamplingAmount0").Value = 50;
            Ui.Find<NumericUpDown>(f, "nudSamplingAmount1").Value = 50;
            var button = Ui.Find<Button>(f, "btnActive");
            // A Forms timer only ticks while the click handler pumps messages, so the second click
            // at tick 10, about 500 ms in, is what ends the capture and lets the first click
            // return.
            Assert.Empty(Ui.Boxes(button.PerformClick, tick => { if (tick == 10) button.PerformClick(); }));
            Assert.Equal("Active", button.Text);
            var wave0 = Ui.Field<short[]>(f, "fbuffer1");
            // Two picked lines at 50 samples each give 100 codes, checked as two blocks that must
            // differ from each other.
            Assert.Equal(100, wave0.Length);
            AssertSine(wave0, 0, 50);
            AssertSine(wave0, 50, 50);
            Assert.NotEqual(wave0.Take(50), wave0.Skip(50));
            AssertSine(Ui.Field<short[]>(f, "fbuffer3"), 0, 50);
            // Starting again and pressing Exit at tick 6 must end the capture and dispose the
            // form.
            Assert.Empty(Ui.Boxes(button.PerformClick, tick => { if (tick == 6) Ui.Click(f, "btnExit"); }));
            Assert.True(f.IsDisposed);
        }
    }

    [Fact]
    public void CardWithoutChannelIsRefused()
    {
        using (var f = Ui.Start<Card_0_1_continuous_capture.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxRedLine1").SelectedIndex = 0;
            Assert.Equal(new[] { "Please set active board 1 at least 1 scanning channel" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Assert.Equal("Active", Ui.Find<Button>(f, "btnActive").Text);
        }
    }

    [Fact]
    public void OneCardCapturesUntilStop()
    {
        using (var f = Ui.Start<Card_0_continuous_capture.Form1>())
        {
            Ui.Find<NumericUpDown>(f, "nudSamplingAmount").Value = 50;
            var button = Ui.Find<Button>(f, "btnActive");
            Assert.Empty(Ui.Boxes(button.PerformClick, tick => { if (tick == 6) button.PerformClick(); }));
            Assert.Equal("Active", button.Text);
            AssertSine(Ui.Field<short[]>(f, "fbuffer1"), 0, 50);
            Assert.Equal("5 V", Ui.Find<Label>(f, "lblBoardVUp").Text);
            Assert.Empty(Ui.Boxes(button.PerformClick, tick => { if (tick == 6) Ui.Click(f, "btnExit"); }));
            Assert.True(f.IsDisposed);
        }
    }

    [Fact]
    public void OneCardWithoutChannelIsRefused()
    {
        using (var f = Ui.Start<Card_0_continuous_capture.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxRedLine").SelectedIndex = 0;
            Assert.Equal(new[] { "Please set active board 0 at least 1 scanning channel" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Assert.Equal("Active", Ui.Find<Button>(f, "btnActive").Text);
        }
    }

    [Fact]
    public void FunctionAFillsEachChannelsBlockFromTheInterleavedScan()
    {
        using (var f = Ui.Start<Function_A.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxBlueLine0").SelectedIndex = 3;
            bool progressShown = false;
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive"), tick => progressShown |= Ui.Find<ProgressBar>(f, "pgbPercent0").Visible));
            // progressShown ORs the bar's visibility on every tick, so it records the bar showing
            // at any point of the run.
            Assert.True(progressShown);
            Assert.False(Ui.Find<ProgressBar>(f, "pgbPercent0").Visible);
            short[] raw = Ui.Field<short[]>(f, "fbuffer0"), blocks = Ui.Field<short[]>(f, "fbuffer2");
            Assert.Equal(1000, blocks.Length);
            AssertSine(blocks, 0, 500);
            AssertSine(blocks, 500, 500);
            // Raw codes interleave the two channels, so the second channel's sample k sits at
            // raw[1 + 2k]; for k = 7, raw[15] must equal blocks[507].
            Assert.Equal(raw[1 + 2 * 7], blocks[500 + 7]);
            AssertSine(Ui.Field<short[]>(f, "fbuffer3"), 0, 500);
        }
    }

    [Fact]
    public void FunctionAScansAChannelPickedTwiceOnce()
    {
        using (var f = Ui.Start<Function_A.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxBlueLine0").SelectedIndex = 1;
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            short[] raw = Ui.Field<short[]>(f, "fbuffer0"), block = Ui.Field<short[]>(f, "fbuffer2");
            Assert.Equal(500, block.Length);
            // With both lines on one channel, that channel is scanned once, so the block equals
            // the 500 raw codes.
            Assert.Equal(raw, block);
        }
    }

    [Fact]
    public void FunctionAWithoutChannelIsRefused()
    {
        using (var f = Ui.Start<Function_A.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxRedLine0").SelectedIndex = 0;
            Assert.Equal(new[] { "Please set active board 0 at least 1 scanning channel" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Assert.Equal("Active", Ui.Find<Button>(f, "btnActive").Text);
        }
    }
}
