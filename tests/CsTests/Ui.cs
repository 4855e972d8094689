using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

/// <summary>
/// Drives a real form: finds its controls and fields, and closes the message boxes it opens
/// (under Mono a MessageBoxForm, whose message is in msgbox_text).
/// </summary>
static class Ui
{
    public static T Find<T>(Form form, string name) where T : Control => (T)form.Controls.Find(name, true).Single();

    public static void Click(Form form, string name) => Find<Button>(form, name).PerformClick();

    public static T Field<T>(object o, string name) =>
        (T)o.GetType().GetField(name, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public).GetValue(o);

    /// <summary>How many pixel columns of the box, as the screen shows it, hold the colour.</summary>
    public static int ColumnsWith(Control box, Color color)
    {
        var r = box.RectangleToScreen(box.ClientRectangle);
        using (var shot = new Bitmap(r.Width, r.Height))
        {
            using (var g = Graphics.FromImage(shot)) g.CopyFromScreen(r.Location, Point.Empty, r.Size);
            return Enumerable.Range(0, r.Width).Count(x => Enumerable.Range(0, r.Height).Any(y => shot.GetPixel(x, y).ToArgb() == color.ToArgb()));
        }
    }

    public static F Start<F>() where F : Form, new()
    {
        var form = new F();
        form.Show();
        Application.DoEvents();
        return form;
    }

    /// <summary>
    /// Runs action while a timer closes every message box that opens and calls onTick with the
    /// tick count; returns the messages, in order.
    /// </summary>
    public static List<string> Boxes(Action action, Action<int> onTick = null)
    {
        var texts = new List<string>();
        int ticks = 0;
        var timer = new Timer { Interval = 50 };
        timer.Tick += (s, e) =>
        {
            foreach (var box in Application.OpenForms.Cast<Form>().Where(f => f.GetType().Name == "MessageBoxForm").ToList())
            {
                texts.Add((string)box.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(box));
                box.Close();
            }
            onTick?.Invoke(++ticks);
        };
        timer.Start();
        try { action(); }
        finally { timer.Stop(); timer.Dispose(); }
        return texts;
    }
}
