// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: where a cell's text goes (part 012).
using System.Drawing;

namespace GrapeCity.Win.MultiRow
{
    public partial class Cell
    {
        /// <summary>The part of the cell's bounds where its text is drawn: all of it, unless the cell draws something beside the text.</summary>
        internal virtual Rectangle TextArea(Rectangle bounds)
        {
            return bounds;
        }
    }
}
