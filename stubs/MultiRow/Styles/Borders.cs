// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: borders and lines.
using System.Drawing;
using System.Drawing.Drawing2D;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>One border line: its style and colour.</summary>
    public partial struct Line
    {
        public Line(LineStyle style, Color color)
        {
            Style = style;
            Color = color;
        }

        public LineStyle Style { get; set; }
        public Color Color { get; set; }

        internal void Draw(Graphics g, int x1, int y1, int x2, int y2)
        {
            if (Style == LineStyle.None) return;
            float width = Style == LineStyle.Medium || Style == LineStyle.MediumDashed || Style == LineStyle.MediumDashDot
                || Style == LineStyle.MediumDashDotDot ? 2f : Style == LineStyle.Thick ? 3f : 1f;
            using (var pen = new Pen(Color.IsEmpty ? Color.Black : Color, width))
            {
                switch (Style)
                {
                    case LineStyle.Dotted: case LineStyle.Hair: pen.DashStyle = DashStyle.Dot; break;
                    case LineStyle.Dashed: case LineStyle.MediumDashed: pen.DashStyle = DashStyle.Dash; break;
                    case LineStyle.DashDot: case LineStyle.MediumDashDot: case LineStyle.SlantDashDot: pen.DashStyle = DashStyle.DashDot; break;
                    case LineStyle.DashDotDot: case LineStyle.MediumDashDotDot: pen.DashStyle = DashStyle.DashDotDot; break;
                }
                g.DrawLine(pen, x1, y1, x2, y2);
            }
        }
    }

    /// <summary>A cell border; each kind draws its four sides inside the cell's bounds.</summary>
    public abstract partial class BorderBase
    {
        public Line Top { get; set; }
        public Line Bottom { get; set; }
        public Line Left { get; set; }
        public Line Right { get; set; }

        /// <summary>Sets the four sides at once.</summary>
        public Line Outline
        {
            get { return Top; }
            set { Top = Bottom = Left = Right = value; }
        }

        internal virtual void Draw(Graphics g, Rectangle r)
        {
            Top.Draw(g, r.Left, r.Top, r.Right - 1, r.Top);
            Bottom.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1);
            Left.Draw(g, r.Left, r.Top, r.Left, r.Bottom - 1);
            Right.Draw(g, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1);
        }
    }

    public partial class Border : BorderBase
    {
    }

    /// <summary>A border with rounded corners; the corners are stored, the sides drawn straight.</summary>
    public partial class RoundedBorder : BorderBase
    {
        public Line TopLeftCornerLine { get; set; }
        public Line TopRightCornerLine { get; set; }
        public Line BottomLeftCornerLine { get; set; }
        public Line BottomRightCornerLine { get; set; }
        /// <summary>Corner radius as a fraction of the cell's shorter side.</summary>
        public float TopLeftCornerRadius { get; set; }
        public float TopRightCornerRadius { get; set; }
        public float BottomLeftCornerRadius { get; set; }
        public float BottomRightCornerRadius { get; set; }
    }
}
