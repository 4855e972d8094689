/*
 * Runs each M function form and checks the volts or codes read back from analog output 0. The
 * tests cover fixed points of the read-back sine, a plot that fits its range labels, the alarm
 * error, table playback within one code, a second external channel, and refusals.
 */
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Xunit;

/// <summary>M functions (015, 016, 017): analog output 0 read back on input 0.</summary>
public class MFunctionTests
{
    [Fact]
    public void MFunction1ReadsBackTheSineOnBothBoards()
    {
        using (var f = Ui.Start<M_Function_1.Form1>())
        {
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Assert.Equal("5 V", Ui.Find<Label>(f, "lblBoard0VUp").Text);
            Assert.Equal("-5 V", Ui.Find<Label>(f, "lblBoard1VDown").Text);
            foreach (var name in new[] { "fbuffer0", "fbuffer1" })
            {
                var volts = Ui.Field<float[]>(f, name);
                // A sine centred on 2.5 V that peaks at 5 V on sample 45 and reaches 0 V on sample
                // 135 has a 180-sample period; values must match to two decimal places.
                Assert.Equal(2.5f, volts[0], 2);
                Assert.Equal(5f, volts[45], 2);
                Assert.Equal(0f, volts[135], 2);
            }
            // 0 ~ +5: the labels read 5 V and -5 V, and the plot spans them.
            Ui.Find<ComboBox>(f, "cbxInputRange0").SelectedIndex = 8;
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            var box = Ui.Find<PictureBox>(f, "pbxShow0");
            Assert.True(Ui.ColumnsWith(box, Color.Blue) > box.Width * 9 / 10, "the 0 to 5 V sine stays inside the picture");
        }
    }

    [Fact]
    public void MFunction1ReportsTheAlarmAndRefusesOneBoardTwice()
    {
        using (var f = Ui.Start<M_Function_1.Form1>())
        {
            Ui.Find<NumericUpDown>(f, "nudLowAlarm0").Value = 1;
            // A low alarm of 1 must make the first board's call fail with code 4, reported in one
            // message box.
            Assert.Equal(new[] { "First Active Board Return Error Code = 4" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
            Ui.Find<NumericUpDown>(f, "nudActiveBoard1").Value = 0;
            Assert.Equal(new[] { "Please active different board at the same time" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
        }
    }

    [Fact]
    public void MFunction2PlaysTheTableAndReadsItBackAsCodes()
    {
        using (var f = Ui.Start<M_Function_2.Form1>())
        {
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            short[] table = Ui.Field<short[]>(f, "fdabuf"), codes = Ui.Field<short[]>(f, "fbuffer0");
            Assert.Equal(510, codes.Length);
            // Codes repeat the 320-entry table: code k is compared with table[k % 320], so code
            // 500 must be within one of table[180].
            for (int k = 0; k < codes.Length; k++)
                Assert.InRange(codes[k] - table[k % 320], -1, 1);
        }
    }

    [Fact]
    public void MFunction3ReadsTheOutputAndAnExternalChannel()
    {
        using (var f = Ui.Start<M_Function_3.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxBlueLine0").SelectedIndex = 6;
            Ui.Find<CheckBox>(f, "ckbBoardEnable1").Checked = false;
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            var volts = Ui.Field<float[]>(f, "fbuffer0");
            // Two lines at 200 samples give 400 volts: first input 0, then the line at index 6,
            // which the assertion message names channel 5.
            Assert.Equal(400, volts.Length);
            Assert.Equal(5f, volts.Take(200).Max(), 1);
            // Input 0 must stay at or above -0.01 V while the other block dips under -1 V, so the
            // two blocks are not swapped or mixed.
            Assert.True(volts.Take(200).Min() >= -0.01f, "input 0 holds the D/A sine, never below 0 V");
            Assert.True(volts.Skip(200).Min() < -1f, "channel 5 holds its external sine");
            Ui.Find<ComboBox>(f, "cbxBlueLine0").SelectedIndex = 0;
            Ui.Find<ComboBox>(f, "cbxInputRange0").SelectedIndex = 8;
            Assert.Empty(Ui.Boxes(() => Ui.Click(f, "btnActive")));
            var box = Ui.Find<PictureBox>(f, "pbxShow0");
            // With the blue line off, the red curve must cover more than 90 % of the picture's
            // columns.
            Assert.True(Ui.ColumnsWith(box, Color.Red) > box.Width * 9 / 10, "the 0 to 5 V sine stays inside the picture");
        }
    }

    [Fact]
    public void MFunction3WithoutChannelIsRefused()
    {
        using (var f = Ui.Start<M_Function_3.Form1>())
        {
            Ui.Find<ComboBox>(f, "cbxRedLine0").SelectedIndex = 0;
            Assert.Equal(new[] { "Please set active board 0 at least 1 scanning channel" }, Ui.Boxes(() => Ui.Click(f, "btnActive")));
        }
    }
}
