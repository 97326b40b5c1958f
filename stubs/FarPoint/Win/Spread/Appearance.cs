// Stand-in for an outside library (FarPoint.* grid) that can't be had: colours, fonts, grid lines and skins.
using System.Drawing;

namespace FarPoint.Win.Spread
{
    /// <summary>The colours and font a cell is painted with.</summary>
    public partial class Appearance
    {
        public Appearance() { BackColor = Color.White; ForeColor = Color.Black; }
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
        public Font Font { get; set; }
        public CellHorizontalAlignment HorizontalAlignment { get; set; }
        public CellVerticalAlignment VerticalAlignment { get; set; }
    }

    /// <summary>The look of the lines between cells.</summary>
    public partial class GridLine
    {
        public GridLine(GridLineType type, Color color) { Type = type; Color = color; }
        public GridLineType Type { get; private set; }
        public Color Color { get; private set; }
    }

    /// <summary>A stored look that can be applied to a sheet; it only changes appearance, so it is kept, not drawn.</summary>
    public partial class SpreadSkin
    {
        internal SpreadSkin(int index) { }
        public void Apply(SheetView sheet) { sheet.Skin = this; }
    }

    public static partial class DefaultSkins
    {
        public static SpreadSkin GetAt(int index) { return new SpreadSkin(index); }
    }
}
