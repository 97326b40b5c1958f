// Stand-in for an outside library (FarPoint.* grid) that can't be had: sides, insets and more kinds of cell borders.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace FarPoint.Win
{
    /// <summary>How far a border reaches into the cell on each side.</summary>
    public partial class Inset
    {
        public Inset(int all) : this(all, all, all, all) { }
        public Inset(int left, int top, int right, int bottom) { Left = left; Top = top; Right = right; Bottom = bottom; }
        public int Left { get; private set; }
        public int Top { get; private set; }
        public int Right { get; private set; }
        public int Bottom { get; private set; }
    }

    public enum ComplexBorderSideStyle
    {
        None = 0, DoubleLine = 1, DotSingleLine = 2, Thin = 3, Mediumed = 4, Heavy = 5, VeryHeavy = 6, Double = 7, Dotted = 8,
        SingleDash = 9, DashDot1 = 10, DotDash = 11, DashDotDot1 = 12, MediumedDash = 13, MediumDashDotDot = 14, SlantedDashDot = 15
    }

    /// <summary>One side of a ComplexBorder: a line style and its colour.</summary>
    public partial class ComplexBorderSide
    {
        public ComplexBorderSide(ComplexBorderSideStyle style) : this(style, Color.Black) { }
        public ComplexBorderSide(ComplexBorderSideStyle style, Color color) { Style = style; Color = color; }
        public ComplexBorderSideStyle Style { get; private set; }
        public Color Color { get; private set; }

        internal int Width
        {
            get
            {
                switch (Style)
                {
                    case ComplexBorderSideStyle.None: return 0;
                    case ComplexBorderSideStyle.Mediumed: case ComplexBorderSideStyle.MediumedDash:
                    case ComplexBorderSideStyle.MediumDashDotDot: case ComplexBorderSideStyle.SlantedDashDot: return 2;
                    case ComplexBorderSideStyle.Heavy: case ComplexBorderSideStyle.Double: case ComplexBorderSideStyle.DoubleLine: return 3;
                    case ComplexBorderSideStyle.VeryHeavy: return 4;
                    default: return 1;
                }
            }
        }

        DashStyle Dash
        {
            get
            {
                switch (Style)
                {
                    case ComplexBorderSideStyle.Dotted: case ComplexBorderSideStyle.DotSingleLine: return DashStyle.Dot;
                    case ComplexBorderSideStyle.SingleDash: case ComplexBorderSideStyle.MediumedDash: return DashStyle.Dash;
                    case ComplexBorderSideStyle.DashDot1: case ComplexBorderSideStyle.DotDash: case ComplexBorderSideStyle.SlantedDashDot: return DashStyle.DashDot;
                    case ComplexBorderSideStyle.DashDotDot1: case ComplexBorderSideStyle.MediumDashDotDot: return DashStyle.DashDotDot;
                    default: return DashStyle.Solid;
                }
            }
        }

        /// <summary>Draws the side from (x1, y1) to (x2, y2); a double style draws two thin lines, inward offset by (dx, dy).</summary>
        internal void Draw(Graphics g, int x1, int y1, int x2, int y2, int dx, int dy)
        {
            if (Width == 0) return;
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

        static int W(ComplexBorderSide s) { return s == null ? 0 : s.Width; }

        public Inset Inset { get { return new Inset(W(Left), W(Top), W(Right), W(Bottom)); } }

        public void Paint(Graphics g, int x, int y, int width, int height)
        {
            int r = x + width - 1, b = y + height - 1;
            if (Left != null) Left.Draw(g, x, y, x, b, 1, 0);
            if (Top != null) Top.Draw(g, x, y, r, y, 0, 1);
            if (Right != null) Right.Draw(g, r, y, r, b, -1, 0);
            if (Bottom != null) Bottom.Draw(g, x, b, r, b, 0, -1);
        }
    }

    /// <summary>Two thin lines of one colour round the cell.</summary>
    public partial class DoubleLineBorder : IBorder
    {
        public DoubleLineBorder(Color color) { Color = color; }
        public Color Color { get; private set; }
        public Inset Inset { get { return new Inset(3); } }

        public void Paint(Graphics g, int x, int y, int width, int height)
        {
            using (var pen = new Pen(Color))
            {
                g.DrawRectangle(pen, x, y, width - 1, height - 1);
                g.DrawRectangle(pen, x + 2, y + 2, width - 5, height - 5);
            }
        }
    }

    public partial class LineBorder
    {
        public LineBorder(Color color, int thickness) : this(color, thickness, true, true, true, true) { }
    }
}
