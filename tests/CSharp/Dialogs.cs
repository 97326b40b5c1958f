using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;

namespace Samples.Tests
{
    /// <summary>Answers the modal windows (message boxes, dialogs) that the code under test opens.</summary>
    public static class Dialogs
    {
        /// <summary>Runs <paramref name="action"/>; each modal window that opens meanwhile is recorded by its text and closed.</summary>
        public static List<string> Answer(Action action, Func<Form, bool> handle = null)
        {
            var seen = new List<string>();
            var timer = new Timer { Interval = 50 };
            timer.Tick += (s, e) =>
            {
                foreach (Form f in new List<Form>(EnumerateForms()))
                {
                    if (!f.Modal || f.Tag as string == "answered") continue;
                    f.Tag = "answered";
                    seen.Add(f.GetType().Name + ": " + DialogText(f));
                    if (handle == null || !handle(f))
                        f.Close();
                }
            };
            timer.Start();
            try { action(); }
            finally { timer.Stop(); timer.Dispose(); }
            return seen;
        }

        static IEnumerable<Form> EnumerateForms()
        {
            foreach (Form f in Application.OpenForms) yield return f;
        }

        /// <summary>Every control inside a window, at any depth.</summary>
        public static IEnumerable<Control> AllControls(Control c)
        {
            foreach (Control child in c.Controls)
            {
                yield return child;
                foreach (var d in AllControls(child)) yield return d;
            }
        }

        /// <summary>Clicks the window's button of that text (its access key aside); false when it has none.</summary>
        public static bool Press(Form f, string button)
        {
            var b = AllControls(f).OfType<Button>().FirstOrDefault(x => x.Text.Replace("&", "") == button);
            if (b == null) return false;
            b.PerformClick();
            return true;
        }

        /// <summary>The file name box of a file dialog; null in any other window.</summary>
        public static ComboBox FileNameBox(Form f)
        {
            return AllControls(f).OfType<ComboBox>().FirstOrDefault(c => c.GetType() == typeof(ComboBox) && c.DropDownStyle != ComboBoxStyle.DropDownList);
        }

        /// <summary>Answers a file dialog with the given path and its button (Save, Open); false in any other window.</summary>
        public static bool ChooseFile(Form f, string path, string button)
        {
            var name = FileNameBox(f);
            if (name == null) return false;
            name.Text = path;
            return Press(f, button);
        }

        /// <summary>The caption and the texts of a window's controls, joined.</summary>
        public static string DialogText(Control c)
        {
            var text = c.Text;
            var message = c.GetType().GetField("msgbox_text", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance);
            if (message != null) text += " | " + message.GetValue(c);   // Mono's message box draws its text itself
            foreach (Control child in c.Controls)
                text += " | " + DialogText(child);
            return text;
        }
    }
}
