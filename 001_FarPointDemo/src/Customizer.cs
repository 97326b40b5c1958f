/*
 * Dialog of the orders list's "Customize Current View": two lists of column labels, hidden and
 * visible. The user moves labels between them; OK shows or hides each data column of the grid
 * (columns 1 to ColumnCount - 2) whose label is in the visible or the hidden list.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread;

namespace FarPoint.Demo
{
    /// <summary>
    /// Holds the grid it edits and the two label lists; nothing reaches the grid until OK, and
    /// Cancel leaves every column as it was.
    /// </summary>
    public class Customizer : Form
    {
        private FpSpread spread;
        private ListBox hiddenList = new ListBox();
        private ListBox visibleList = new ListBox();
        private Button btnShow = new Button();
        private Button btnHide = new Button();
        private Button btnOK = new Button();
        private Button btnCancel = new Button();

        /// <summary>
        /// Fills the lists straight from the given arrays, so each label starts in whichever list
        /// the caller put it. OK and Cancel carry a DialogResult, which closes the dialog when it
        /// is shown modally, and OK's Click handler applies the lists to the grid.
        /// </summary>
        public Customizer(string[] hiddenLabels, string[] visibleLabels, FpSpread spread)
        {
            this.spread = spread;
            Text = "Customize Current View";
            FormBorderStyle = FormBorderStyle.FixedDialog;
            MaximizeBox = MinimizeBox = ShowInTaskbar = false;
            ClientSize = new Size(420, 290);

            Label hiddenLabel = new Label { Text = "Hidden columns:", Location = new Point(10, 10), AutoSize = true };
            Label visibleLabel = new Label { Text = "Visible columns:", Location = new Point(250, 10), AutoSize = true };
            hiddenList.SetBounds(10, 30, 160, 210);
            visibleList.SetBounds(250, 30, 160, 210);
            hiddenList.Items.AddRange(hiddenLabels);
            visibleList.Items.AddRange(visibleLabels);
            btnShow.Text = "Show >";
            btnShow.SetBounds(175, 90, 70, 25);
            btnHide.Text = "< Hide";
            btnHide.SetBounds(175, 125, 70, 25);
            btnOK.Text = "OK";
            btnOK.SetBounds(250, 255, 75, 25);
            btnOK.DialogResult = DialogResult.OK;
            btnCancel.Text = "Cancel";
            btnCancel.SetBounds(335, 255, 75, 25);
            btnCancel.DialogResult = DialogResult.Cancel;
            AcceptButton = btnOK;
            CancelButton = btnCancel;
            Controls.AddRange(new Control[] { hiddenLabel, visibleLabel, hiddenList, visibleList, btnShow, btnHide, btnOK, btnCancel });

            // The button and a double-click do the same move, in each direction.
            btnShow.Click += delegate { Move(hiddenList, visibleList); };
            hiddenList.DoubleClick += delegate { Move(hiddenList, visibleList); };
            btnHide.Click += delegate { Move(visibleList, hiddenList); };
            visibleList.DoubleClick += delegate { Move(visibleList, hiddenList); };
            btnOK.Click += new EventHandler(btnOK_Click);
        }

        /// <summary>
        /// Nothing moves without a selection. The item is added to the target before it is removed,
        /// so SelectedItem still names it when Remove runs.
        /// </summary>
        private static void Move(ListBox from, ListBox to)
        {
            if (from.SelectedItem == null) return;
            to.Items.Add(from.SelectedItem);
            from.Items.Remove(from.SelectedItem);
        }

        private void btnOK_Click(object sender, EventArgs e)
        {
            // Skips the first and last columns: with ColumnCount 10, columns 1 to 8 are checked. A
            // column whose label is in neither list keeps its visibility, and every column that
            // shares a label follows that label.
            for (int i = 1; i < spread.ActiveSheet.ColumnCount - 1; i++)
            {
                string label = spread.ActiveSheet.Columns[i].Label;
                // The visible list is checked first, so a label in both lists shows its column.
                if (visibleList.Items.Contains(label))
                    spread.ActiveSheet.Columns[i].Visible = true;
                else if (hiddenList.Items.Contains(label))
                    spread.ActiveSheet.Columns[i].Visible = false;
            }
        }
    }
}
