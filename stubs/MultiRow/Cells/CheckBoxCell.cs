// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the check box cell.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A check box placed by CheckAlign; a click on an editable one turns its Boolean value over.</summary>
    public partial class CheckBoxCell : Cell
    {
        private const int BoxSize = 13;

        public ContentAlignment CheckAlign { get; set; }

        internal bool Checked { get { return Value is bool && (bool)Value; } }

        internal override string DisplayText { get { return ""; } }

        internal void Toggle()
        {
            Value = !Checked;
        }

        internal override void PaintContent(Graphics g, Rectangle bounds)
        {
            int a = (int)CheckAlign;
            int x = (a & 0x444) != 0 ? bounds.Right - BoxSize - 3 : (a & 0x222) != 0 ? bounds.X + (bounds.Width - BoxSize) / 2 : bounds.X + 3;
            int y = a >= 0x100 ? bounds.Bottom - BoxSize - 3 : a >= 0x10 ? bounds.Y + (bounds.Height - BoxSize) / 2 : bounds.Y + 3;
            ControlPaint.DrawCheckBox(g, x, y, BoxSize, BoxSize, Checked ? ButtonState.Checked : ButtonState.Normal);
        }
    }
}
