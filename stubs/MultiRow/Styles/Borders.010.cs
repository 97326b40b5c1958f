// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the border kinds and the freeze and split lines part 010 sets.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace GrapeCity.Win.MultiRow
{
    public abstract partial class BorderBase
    {
        /// <summary>Diagonal lines; Border draws them, other kinds keep them.</summary>
        public Line DiagonalUp { get; set; }
        public Line DiagonalDown { get; set; }

        public virtual object Clone()
        {
            return MemberwiseClone();
        }
    }

    public partial class Border
    {
        public Border()
        {
        }

        public Border(Line outline)
        {
            Outline = outline;
        }

        public Border(LineStyle style, Color color) : this(new Line(style, color))
        {
        }

        internal override void Draw(Graphics g, Rectangle r)
        {
            base.Draw(g, r);
            DiagonalUp.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Top);
            DiagonalDown.Draw(g, r.Left, r.Top, r.Right - 1, r.Bottom - 1);
        }
    }

    public partial class RoundedBorder
    {
        public RoundedBorder()
        {
        }

        public RoundedBorder(LineStyle style, Color color, float radius)
        {
            Outline = new Line(style, color);
            AllCornerRadius = radius;
        }

        /// <summary>Sets the four corner radii at once.</summary>
        public float AllCornerRadius
        {
            get { return TopLeftCornerRadius; }
            set { TopLeftCornerRadius = TopRightCornerRadius = BottomLeftCornerRadius = BottomRightCornerRadius = value; }
        }
    }

    /// <summary>A raised or sunken border: light and dark sides.</summary>
    public partial class ThreeDBorder : BorderBase
    {
        public ThreeDBorder()
        {
            ThreeDEffect = ThreeDEffect.Raised;
        }

        public ThreeDEffect ThreeDEffect { get; set; }

        internal override void Draw(Graphics g, Rectangle r)
        {
            var light = new Line(LineStyle.Thin, ThreeDEffect == ThreeDEffect.Raised ? SystemColors.ControlLightLight : SystemColors.ControlDark);
            var dark = new Line(LineStyle.Thin, ThreeDEffect == ThreeDEffect.Raised ? SystemColors.ControlDark : SystemColors.ControlLightLight);
            light.Draw(g, r.Left, r.Top, r.Right - 1, r.Top);
            light.Draw(g, r.Left, r.Top, r.Left, r.Bottom - 1);
            dark.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1);
            dark.Draw(g, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1);
        }
    }

    /// <summary>The line drawn where frozen cells end.</summary>
    public partial class FreezeLines
    {
        public FreezeLines()
        {
        }

        public FreezeLines(Line line)
        {
            Line = line;
        }

        public Line Line { get; set; }
    }

    /// <summary>Colour and width of the bars between split viewports.</summary>
    public partial class SplitStyle
    {
        public SplitStyle()
        {
        }

        public SplitStyle(Color color, int width)
        {
            Color = color;
            Width = width;
        }

        public Color Color { get; set; }
        public int Width { get; set; }
    }
}
