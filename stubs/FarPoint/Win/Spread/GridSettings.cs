// Stand-in for an outside library (FarPoint.* grid) that can't be had: settings, skins, print options and sorting of part 001.
using System.Drawing;

namespace FarPoint.Win.Spread
{
    /// <summary>What a header shows where no label is set: nothing, row numbers or column letters.</summary>
    public enum HeaderAutoText { Blank = 0, Numbers = 1, Letters = 2 }

    /// <summary>The buttons a scroll bar shows; stored, not drawn.</summary>
    [System.Flags]
    public enum ScrollBarButtons { None = 0, Up = 1, Down = 2, Page = 4, Home = 8, End = 16 }

    /// <summary>How a printed page centres the sheet.</summary>
    public enum Centering { None = 0, Horizontal = 1, Vertical = 2, Both = 3 }

    /// <summary>A scroll bar of the grid: the buttons it shows.</summary>
    public partial class SpreadScrollBar
    {
        public ScrollBarButtons Buttons { get; set; }
    }

    /// <summary>Draws the frame of the active cell; the grid calls it in place of its own frame.</summary>
    public partial interface IFocusIndicatorRenderer
    {
        void Paint(Graphics g, int x, int y, int width, int height, bool left, bool top, bool right, bool bottom);
    }

    /// <summary>A stored look of a sheet; it only changes appearance, so it is kept, not drawn.</summary>
    public partial class SheetSkin
    {
    }

    /// <summary>Sort by a column, ascending or descending.</summary>
    public partial class SortInfo
    {
        public SortInfo(int index, bool ascending) { Index = index; Ascending = ascending; }
        public int Index { get; private set; }
        public bool Ascending { get; private set; }
    }

    /// <summary>The margins of a printed page.</summary>
    public partial class PrintMargin
    {
        public int Top { get; set; }
    }

    public partial class PrintInfo
    {
        PrintMargin margin = new PrintMargin();
        public Centering Centering { get; set; }
        public PrintMargin Margin { get { return margin; } set { margin = value ?? new PrintMargin(); } }
        /// <summary>When set, printing writes the sheet to PdfFileName as a PDF file.</summary>
        public bool PrintToPdf { get; set; }
        public string PdfFileName { get; set; }
    }

    public partial class GridLine
    {
        public GridLine(GridLineType type) : this(type, Color.FromArgb(208, 215, 229)) { }
    }

    public partial class AlternatingRows
    {
        public AlternatingRow Get(int index) { return this[index]; }
    }
}

// The code imports these two namespaces and takes nothing from them; each holds one internal type so that it exists.
namespace FarPoint.Win.Spread.Print
{
    internal static class PrintNamespace { }
}

namespace FarPoint.Win.Spread.OutlineBar
{
    internal static class OutlineBarNamespace { }
}
