using System;
using System.Collections;
using System.Collections.Generic;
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

    /// <summary>
    /// Clicks the item; a Timer types the path into the file dialog it opens (titled title) and presses Save or Open,
    /// answering OK when asked to replace a file, or presses Cancel when path is null.
    /// </summary>
    public static void ClickAndAnswerFileDialog(ToolStripItem item, string title, string path)
    {
        var timer = new Timer { Interval = 200 };
        timer.Tick += (sender, e) =>
        {
            foreach (Form open in Application.OpenForms.Cast<Form>().ToArray())
            {
                var buttons = Controls(open).OfType<Button>();
                Button press = null;
                if (open.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance) != null)
                    press = buttons.First(button => button.DialogResult != DialogResult.Cancel);
                else if (open.Text == title)
                {
                    Controls(open).OfType<ComboBox>().First(box => box.DropDownStyle == ComboBoxStyle.DropDown).Text = path;
                    press = buttons.First(button => path == null ? button.Text == "Cancel" : button.Text == "Save" || button.Text == "Open");
                }
                // Pressed after this Tick returns, so that a message box it opens gets a Tick of its own.
                if (press != null) open.BeginInvoke((Action)press.PerformClick);
            }
        };
        timer.Start();
        item.PerformClick();
        timer.Dispose();
    }

    static IEnumerable<Control> Controls(Control parent) =>
        parent.Controls.Cast<Control>().SelectMany(child => new[] { child }.Concat(Controls(child)));
}
