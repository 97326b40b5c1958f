// Stand-in for an outside library (FarPoint.* grid) that can't be had: cell borders, image rendering and visual styles used by part 001.
using System.Drawing;

namespace FarPoint.Win
{
    /// <summary>How an image cell fits its picture into the cell.</summary>
    public enum RenderStyle { Normal = 0, Stretch = 1, StretchAndScale = 2, Tile = 3 }

    /// <summary>Whether the grid paints with the system's visual styles; stored, not drawn.</summary>
    public enum VisualStyles { Auto = 0, On = 1, Off = 2 }

    public enum ComplexBorderSideStyle
    {
        None = 0, ThinLine = 1, MediumLine = 2, ThickLine = 3, DoubleLine = 4, DotSingleLine = 5, DashSingleLine = 6,
        Thin = 7, Mediumed = 8, Heavy = 9, VeryHeavy = 10, Double = 11, Dotted = 12, SingleDash = 13, DashDot1 = 14, DotDash = 15,
        DashDotDot1 = 16, MediumedDash = 17, MediumDashDotDot = 18, SlantedDashDot = 19
    }

    /// <summary>One side of a ComplexBorder: a line style, its colour and width.</summary>
    public partial class ComplexBorderSide
    {
        public ComplexBorderSide(ComplexBorderSideStyle style) : this(style, Color.Black) { }
        public ComplexBorderSide(Color color) : this(ComplexBorderSideStyle.ThinLine, color) { }
        public ComplexBorderSide(Color color, int width) : this(ComplexBorderSideStyle.ThinLine, color) { Width = width; }
        public ComplexBorderSide(ComplexBorderSideStyle style, Color color)
        {
            Style = style; Color = color;
            Width = WidthOf(style);
        }
        public ComplexBorderSideStyle Style { get; private set; }
        public Color Color { get; private set; }
        public int Width { get; private set; }

        /// <summary>Draws the side from (x1, y1) to (x2, y2); a double style draws two thin lines, the second moved inward by (dx, dy) twice.</summary>
        internal void Draw(Graphics g, int x1, int y1, int x2, int y2, int dx, int dy)
        {
            if (Width <= 0) return;
            bool twin = Style == ComplexBorderSideStyle.Double || Style == ComplexBorderSideStyle.DoubleLine;
            using (var pen = new Pen(Color, twin ? 1 : Width) { DashStyle = Dash })
            {
                g.DrawLine(pen, x1, y1, x2, y2);
                if (twin) g.DrawLine(pen, x1 + 2 * dx, y1 + 2 * dy, x2 + 2 * dx, y2 + 2 * dy);
            }
        }
    }

    /// <summary>A border whose four sides each have their own style and colour.</summary>
    public partial class ComplexBorder : IBorder
    {
        public ComplexBorder(ComplexBorderSide side) : this(side, side, side, side) { }
        public ComplexBorder(ComplexBorderSide left, ComplexBorderSide top, ComplexBorderSide right, ComplexBorderSide bottom)
        {
            Left = left; Top = top; Right = right; Bottom = bottom;
        }
        public ComplexBorderSide Left { get; private set; }
        public ComplexBorderSide Top { get; private set; }
        public ComplexBorderSide Right { get; private set; }
        public ComplexBorderSide Bottom { get; private set; }

        public Inset Inset { get { return new Inset(Left == null ? 0 : Left.Width, Top == null ? 0 : Top.Width, Right == null ? 0 : Right.Width, Bottom == null ? 0 : Bottom.Width); } }

        public void Paint(Graphics g, int x, int y, int width, int height)
        {
            var r = new Rectangle(x, y, width, height);
            if (Left != null) Left.Draw(g, r.Left, r.Top, r.Left, r.Bottom - 1, 1, 0);
            if (Top != null) Top.Draw(g, r.Left, r.Top, r.Right - 1, r.Top, 0, 1);
            if (Right != null) Right.Draw(g, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1, -1, 0);
            if (Bottom != null) Bottom.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1, 0, -1);
        }
    }

    /// <summary>Two thin lines of one colour on the chosen sides of a cell.</summary>
    public partial class DoubleLineBorder : IBorder
    {
        public DoubleLineBorder(Color color, bool left, bool top, bool right, bool bottom)
        {
            Color = color; Left = left; Top = top; Right = right; Bottom = bottom;
        }
        public Color Color { get; private set; }
        public bool Left { get; private set; }
        public bool Top { get; private set; }
        public bool Right { get; private set; }
        public bool Bottom { get; private set; }

        public Inset Inset { get { return new Inset(Left ? 3 : 0, Top ? 3 : 0, Right ? 3 : 0, Bottom ? 3 : 0); } }

        public void Paint(Graphics g, int x, int y, int width, int height)
        {
            var r = new Rectangle(x, y, width, height);
            using (var pen = new Pen(Color))
                for (int k = 0; k <= 2; k += 2)
                {
                    if (Left) g.DrawLine(pen, r.Left + k, r.Top, r.Left + k, r.Bottom - 1);
                    if (Top) g.DrawLine(pen, r.Left, r.Top + k, r.Right - 1, r.Top + k);
                    if (Right) g.DrawLine(pen, r.Right - 1 - k, r.Top, r.Right - 1 - k, r.Bottom - 1);
                    if (Bottom) g.DrawLine(pen, r.Left, r.Bottom - 1 - k, r.Right - 1, r.Bottom - 1 - k);
                }
        }
    }
}
