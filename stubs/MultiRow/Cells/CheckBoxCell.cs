// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the check box cell.
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A check box with a caption; a click or the space key ticks or clears it (Value True / False).</summary>
    public partial class CheckBoxCell : Cell
    {
        private const int BoxSize = 13;

        public CheckBoxCell()
        {
            CheckAlign = ContentAlignment.MiddleLeft;
        }

        /// <summary>The caption beside the box.</summary>
        public string Text { get; set; }
        /// <summary>Where the box sits in the cell.</summary>
        public ContentAlignment CheckAlign { get; set; }

        internal bool Checked
        {
            get { object value = Value; return value is bool && (bool)value; }
        }

        internal override void PerformClick()
        {
            if (UserCanChange) Value = !Checked;
        }

        internal override string DisplayText { get { return Text ?? ""; } }

        internal override Rectangle PaintContent(Graphics g, Rectangle bounds, CellStyle style)
        {
            int a = (int)CheckAlign;
            int x = (a & 0x444) != 0 ? bounds.Right - BoxSize - 2 : (a & 0x222) != 0 ? bounds.Left + (bounds.Width - BoxSize) / 2 : bounds.Left + 2;
            int y = a >= 0x100 ? bounds.Bottom - BoxSize - 2 : a >= 0x10 ? bounds.Top + (bounds.Height - BoxSize) / 2 : bounds.Top + 2;
            ControlPaint.DrawCheckBox(g, x, y, BoxSize, BoxSize, ButtonState.Flat | (Checked ? ButtonState.Checked : ButtonState.Normal));
            if ((a & 0x111) != 0) return Rectangle.FromLTRB(x + BoxSize + 2, bounds.Top, bounds.Right, bounds.Bottom);
            if ((a & 0x444) != 0) return Rectangle.FromLTRB(bounds.Left, bounds.Top, x - 2, bounds.Bottom);
            return bounds;
        }
    }
}
