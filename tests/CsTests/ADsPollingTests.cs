using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Xunit;
using ADsPolling;

public class ADsPollingTests
{
    [Fact]
    public void StartShowsBoardsAndRangesOfTheCardType()
    {
        using (var f = Ui.Start<Form1>())
        {
            Assert.Equal("2", Ui.Find<Label>(f, "lblTotalBoard").Text);
            var ranges = Ui.Find<ComboBox>(f, "cbxInputRange0");
            Assert.Equal(12, ranges.Items.Count);
            Assert.Equal("  -2.5 ~ +2.5", ranges.Items[1]);
            Ui.Find<ComboBox>(f, "cbxCardType0").SelectedIndex = 2;
            Assert.Equal("  -0.5 ~ +0.5", ranges.Items[1]);
        }
    }

    [Fact]
    public void ActivePollsBothBoardsInVolts()
    {
        using (var f = Ui.Start<Form1>())
        {
            // Ui.Boxes returns the text of every message box closed while the click ran, so an
            // empty list means polling raised no error or refusal.
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Assert.Equal("5 V", Ui.Find<Label>(f, "lblBoard0VUp").Text);
            Assert.Equal("-5 V", Ui.Find<Label>(f, "lblBoard1VDown").Text);
            foreach (var name in new[] { "fbuffer0", "fbuffer1" })
            {
                var volts = Ui.Field<float[]>(f, name);
                Assert.Equal(200, volts.Length);
                Assert.All(volts, v => Assert.InRange(v, -5f, 5f));
                // A spread above 1 V shows the buffer holds a varying input, not a constant or
                // untouched array.
                Assert.True(volts.Max() - volts.Min() > 1, name + " holds the input's sine");
            }
            // 0 ~ +2.5: the plot spans the labels, -2.5 V to 2.5 V, so the whole curve shows.
            Ui.Find<ComboBox>(f, "cbxInputRange0").SelectedIndex = 9;
            Ui.Find<NumericUpDown>(f, "nudSamplingAmount").Value = 1000;
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Assert.Equal("-2.5 V", Ui.Find<Label>(f, "lblBoard0VDown").Text);
            var box = Ui.Find<PictureBox>(f, "pbxShow0");
            // ColumnsWith copies screen pixels, so the box must be visible and uncovered; blue in
            // more than 90 % of its columns means the curve was not clipped.
            Assert.True(Ui.ColumnsWith(box, Color.Blue) > box.Width * 9 / 10, "the curve stays inside the picture");
        }
    }

    [Fact]
    public void SameBoardTwiceIsRefusedWithoutPolling()
    {
        using (var f = Ui.Start<Form1>())
        {
            Ui.Find<NumericUpDown>(f, "nudActiveBoard1").Value = 0;
            var boxes = Ui.Boxes(() => Ui.Click(f, "btnActive"));
            Assert.Equal(new[] { "Please active different board at the same time" }, boxes);
            // All-zero volts and the EMPTY label show that nothing was polled after the refusal.
            Assert.All(Ui.Field<float[]>(f, "fbuffer0"), v => Assert.Equal(0f, v));
            Assert.Equal("EMPTY", Ui.Find<Label>(f, "lblBoard0VUp").Text);
        }
    }
}
