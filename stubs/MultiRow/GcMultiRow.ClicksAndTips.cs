// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: cell clicks, the new row, error icon tips.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class GcMultiRow
    {
        private ToolTip _errorTip;
        private Cell _errorTipCell;

        /// <summary>A click on a cell; a check box cell that can be edited has turned its value over first.</summary>
        public event EventHandler<CellEventArgs> CellClick;

        protected virtual void OnCellClick(CellEventArgs e)
        {
            var handler = CellClick;
            if (handler != null) handler(this, e);
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            if (e.Button != MouseButtons.Left) return;
            Cell cell = HitTest(ToLogical(e.Location));
            if (cell == null) return;
            var checkBox = cell as CheckBoxCell;
            if (checkBox != null && !checkBox.ReadOnly && (!checkBox.Section.ReadOnly || checkBox.Section is ColumnHeaderSection) && CanEditInViewMode) checkBox.Toggle();
            OnCellClick(new CellEventArgs(cell));
        }

        /// <summary>Shows the tip of the error icon of the cell under the pointer.</summary>
        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            if (_current != null && e.Button != MouseButtons.None) _current.OnMouseMoveInternal(CellMouseArgs(_current, e));
            Cell cell = HitTest(ToLogical(e.Location));
            if (cell != null && cell.ErrorText == null) cell = null;
            if (cell == _errorTipCell) return;
            _errorTipCell = cell;
            if (_errorTip == null) _errorTip = new ToolTip();
            _errorTip.SetToolTip(this, cell == null ? null : cell.ErrorText);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && _errorTip != null) _errorTip.Dispose();
            base.Dispose(disposing);
        }

        /// <summary>The error icon drawn at the right of a cell whose ErrorText is set.</summary>
        private static void PaintErrorIcon(Graphics g, Cell cell, Rectangle r)
        {
            if (cell.ErrorText == null) return;
            int size = Math.Min(16, r.Height - 2);
            g.DrawIcon(SystemIcons.Warning, new Rectangle(r.Right - size - 2, r.Y + (r.Height - size) / 2, size, size));
        }
    }
}
