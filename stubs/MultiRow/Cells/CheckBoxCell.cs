// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the check box cell.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A check box placed by CheckAlign, its Text beside it; a click on an editable one turns its Boolean value over.</summary>
    public partial class CheckBoxCell : Cell
    {
        private const int BoxSize = 13;

        public CheckBoxCell()
        {
            CheckAlign = ContentAlignment.MiddleLeft;
        }

        public ContentAlignment CheckAlign { get; set; }
        /// <summary>The caption beside the box.</summary>
        public string Text { get; set; }

        internal bool Checked { get { return CheckState == CheckState.Checked; } }

        internal override string DisplayText { get { return Text ?? ""; } }

        internal void Toggle()
        {
            Value = NextValue();
            if (GcMultiRow != null) GcMultiRow.OnCellEditedValueChanged(this);
        }

        internal override bool PaintContent(Graphics g, Rectangle bounds, CellStyle style)
        {
            int a = (int)CheckAlign;
            int x = (a & 0x444) != 0 ? bounds.Right - BoxSize - 3 : (a & 0x222) != 0 ? bounds.X + (bounds.Width - BoxSize) / 2 : bounds.X + 3;
            int y = a >= 0x100 ? bounds.Bottom - BoxSize - 3 : a >= 0x10 ? bounds.Y + (bounds.Height - BoxSize) / 2 : bounds.Y + 3;
            ControlPaint.DrawCheckBox(g, x, y, BoxSize, BoxSize, Checked ? ButtonState.Checked
                : CheckState == CheckState.Indeterminate ? ButtonState.Checked | ButtonState.Inactive : ButtonState.Normal);
            return false;
        }

        /// <summary>The caption takes the side of the cell that the box leaves free.</summary>
        internal override Rectangle TextArea(Rectangle bounds)
        {
            int a = (int)CheckAlign;
            if ((a & 0x111) != 0) return Rectangle.FromLTRB(bounds.X + BoxSize + 3, bounds.Y, bounds.Right, bounds.Bottom);
            if ((a & 0x444) != 0) return Rectangle.FromLTRB(bounds.X, bounds.Y, bounds.Right - BoxSize - 3, bounds.Bottom);
            return bounds;
        }
    }
}
