// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: what a cell draws beside its text.
using System.Drawing;

namespace GrapeCity.Win.MultiRow
{
    public abstract partial class Cell
    {
        /// <summary>Draws what the cell shows besides its text (a button face, a check box, an image), under the text.</summary>
        internal virtual void PaintContent(Graphics g, Rectangle bounds)
        {
        }
    }
}
