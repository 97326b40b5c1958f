/*
 * Small types the forms share: the skin contract the main window applies to its child windows, the
 * action an order form opens for, the grouping mode of the orders list and the orders list's focus
 * indicator.
 */
using System.Drawing;
using FarPoint.Win.Spread;

namespace FarPoint.Demo
{
    /// <summary>
    /// A window whose grids take the skin the main window applies.
    /// </summary>
    public interface ISkinSupport
    {
        void ApplySpreadSkin(SpreadSkin skin);
        void ApplySheetSkin(SheetSkin skin);
    }

    /// <summary>
    /// What an order form opens for.
    /// </summary>
    public enum ActionType
    {
        Add,
        Edit
    }

    /// <summary>
    /// How the orders list groups its rows; DataModel wraps the sheet's data model.
    /// </summary>
    public enum GroupMode
    {
        DataModel = 0
    }

    /// <summary>
    /// Draws the focus indicator of the orders list as a dotted navy line on the sides asked for.
    /// </summary>
    public class MyFocusIndicator : IFocusIndicatorRenderer
    {
        public void Paint(Graphics g, int x, int y, int width, int height, bool left, bool top, bool right, bool bottom)
        {
            using (Pen pen = new Pen(Color.Navy))
            {
                pen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot;
                if (left) g.DrawLine(pen, x, y, x, y + height - 1);
                if (top) g.DrawLine(pen, x, y, x + width - 1, y);
                if (right) g.DrawLine(pen, x + width - 1, y, x + width - 1, y + height - 1);
                if (bottom) g.DrawLine(pen, x, y + height - 1, x + width - 1, y + height - 1);
            }
        }
    }
}
