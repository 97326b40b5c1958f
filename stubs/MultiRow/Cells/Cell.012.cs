// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: what a cell draws besides its text, and what a click does (part 012).
using System.Drawing;

namespace GrapeCity.Win.MultiRow
{
    public partial class Cell
    {
        /// <summary>Draws what the cell shows besides its text; returns the part of the bounds left for the text.</summary>
        internal virtual Rectangle PaintContent(Graphics g, Rectangle bounds, CellStyle style)
        {
            return bounds;
        }

        /// <summary>What a click on the cell, or the space key on the current cell, does; nothing for most cells.</summary>
        internal virtual void PerformClick()
        {
        }

        /// <summary>Whether the user may change the value (the cell and its section neither read-only nor unselectable).</summary>
        internal bool UserCanChange
        {
            get { return !ReadOnly && Selectable && Section != null && Section.Selectable && !Section.ReadOnly; }
        }
    }
}
