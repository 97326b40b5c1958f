// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the button cell.
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A push button showing its Value as caption; a click on it raises the grid's CellClick.</summary>
    public partial class ButtonCell : Cell
    {
        internal override MultiRowContentAlignment DefaultTextAlign { get { return MultiRowContentAlignment.MiddleCenter; } }

        internal override bool PaintContent(Graphics g, Rectangle bounds, CellStyle style)
        {
            ControlPaint.DrawButton(g, Rectangle.Inflate(bounds, -2, -2), ButtonState.Normal);
            return false;
        }
    }
}
