using System.Collections;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

/// <summary>
/// Drives a shown window as a person would: reads lists, and answers the message box or file dialog that a click opens.
/// </summary>
static class WindowDriver
{
    public static string[] Texts(IEnumerable items) => items.Cast<object>().Select(o => o.ToString()).ToArray();

    /// <summary>Clicks the item; a Timer reads the message box it opens and closes it.</summary>
    public static string ClickAndReadMessageBox(ToolStripItem item)
    {
        string text = null;
        var timer = new Timer { Interval = 200 };
        timer.Tick += (sender, e) =>
        {
            foreach (Form open in Application.OpenForms)
            {
                var field = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
                if (field == null) continue;
                timer.Stop();
                text = (string)field.GetValue(open);
                open.Close();
                return;
            }
        };
        timer.Start();
        item.PerformClick();
        timer.Dispose();
        return text;
    }
}
