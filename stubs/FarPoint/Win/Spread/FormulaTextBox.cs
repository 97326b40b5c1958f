// Stand-in for an outside library (FarPoint.* grid) that can't be had: a text box that shows and edits the formula of the grid's active cell.
using System;
using System.Windows.Forms;

namespace FarPoint.Win.Spread
{
    /// <summary>
    /// Once attached to a grid, shows the active cell's formula (as =FORMULA) or else its text; Enter puts what was typed
    /// into the cell (a formula when it starts with "="), Escape shows the cell again.
    /// </summary>
    public partial class FormulaTextBox : TextBox
    {
        FpSpread spread;

        public void Attach(FpSpread spread)
        {
            Detach();
            this.spread = spread;
            spread.ActiveCellChanged += Spread_Changed;
            spread.ActiveSheetChanged += Spread_Changed;
            ShowCell();
        }

        public void Detach()
        {
            if (spread == null) return;
            spread.ActiveCellChanged -= Spread_Changed;
            spread.ActiveSheetChanged -= Spread_Changed;
            spread = null;
        }

        void Spread_Changed(object sender, EventArgs e) { ShowCell(); }

        void ShowCell()
        {
            var s = spread == null ? null : spread.ActiveSheet;
            if (s == null) return;
            var cell = s.ActiveCell;
            Text = cell.Formula.Length > 0 ? "=" + cell.Formula : cell.Text;
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (spread == null || spread.ActiveSheet == null) return;
            if (e.KeyCode == Keys.Return)
            {
                var cell = spread.ActiveSheet.ActiveCell;
                if (Text.StartsWith("=") && Text.Length > 1)
                    try { cell.Formula = Text.Substring(1); }
                    catch (FormatException) { cell.Formula = null; cell.Value = "#NAME?"; }   // one that can't be read shows the error value, as in the cell
                else { cell.Formula = null; cell.Text = Text; }
                ShowCell();
                e.Handled = e.SuppressKeyPress = true;
            }
            else if (e.KeyCode == Keys.Escape)
            {
                ShowCell();
                e.Handled = e.SuppressKeyPress = true;
            }
        }
    }
}
