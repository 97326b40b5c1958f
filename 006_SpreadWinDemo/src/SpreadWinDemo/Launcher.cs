/*
 * The program's main window: one button for each demo form. A click opens a new instance of that
 * demo beside the launcher; closing the launcher ends the program.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace SpreadWinDemo
{
    public class Launcher : Form
    {
        public Launcher()
        {
            Text = "Spread Win Demo";
            AddDemo("Borders", delegate { return new Borders.Borders(); });
            AddDemo("Conditional Format", delegate { return new ConditionalFormat.ConditionalFormat(); });
            AddDemo("Filtering", delegate { return new Filtering.Filtering(); });
            AddDemo("Freezing Rows and Columns", delegate { return new FreezingRowsColumns.FreezingRowsColumns(); });
            AddDemo("Formulas", delegate { return new Formulas.Formulas(); });
            AddDemo("PDF Export", delegate { return new PDFExport.PDFExport(); });
            AddDemo("Sparklines", delegate { return new SparkLineForm.SparkLineForm(); });
            ClientSize = new Size(240, 12 + Controls.Count * 32);
        }

        private void AddDemo(string text, Func<Form> create)
        {
            Button button = new Button();
            button.Name = text.Replace(" ", "");
            button.Text = text;
            button.SetBounds(12, 12 + Controls.Count * 32, 216, 26);
            button.Click += delegate { create().Show(); };
            Controls.Add(button);
        }
    }
}
