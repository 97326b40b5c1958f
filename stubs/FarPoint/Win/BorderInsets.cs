// Stand-in for an outside library (FarPoint.* grid) that can't be had: insets of borders, the line styles of border sides, more border constructors.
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

    public partial class ComplexBorderSide
    {
        static int WidthOf(ComplexBorderSideStyle style)
        {
            switch (style)
            {
                case ComplexBorderSideStyle.None: return 0;
                case ComplexBorderSideStyle.MediumLine: case ComplexBorderSideStyle.Mediumed: case ComplexBorderSideStyle.MediumedDash:
                case ComplexBorderSideStyle.MediumDashDotDot: case ComplexBorderSideStyle.SlantedDashDot: return 2;
                case ComplexBorderSideStyle.ThickLine: case ComplexBorderSideStyle.Heavy: case ComplexBorderSideStyle.Double: case ComplexBorderSideStyle.DoubleLine: return 3;
                case ComplexBorderSideStyle.VeryHeavy: return 4;
                default: return 1;
            }
        }

        DashStyle Dash
        {
            get
            {
                switch (Style)
                {
                    case ComplexBorderSideStyle.Dotted: case ComplexBorderSideStyle.DotSingleLine: return DashStyle.Dot;
                    case ComplexBorderSideStyle.SingleDash: case ComplexBorderSideStyle.DashSingleLine: case ComplexBorderSideStyle.MediumedDash: return DashStyle.Dash;
                    case ComplexBorderSideStyle.DashDot1: case ComplexBorderSideStyle.DotDash: case ComplexBorderSideStyle.SlantedDashDot: return DashStyle.DashDot;
                    case ComplexBorderSideStyle.DashDotDot1: case ComplexBorderSideStyle.MediumDashDotDot: return DashStyle.DashDotDot;
                    default: return DashStyle.Solid;
                }
            }
        }
    }

    public partial class DoubleLineBorder
    {
        public DoubleLineBorder(Color color) : this(color, true, true, true, true) { }
    }

    public partial class LineBorder
    {
        public LineBorder(Color color, int thickness) : this(color, thickness, true, true, true, true) { }
    }
}
