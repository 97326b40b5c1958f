// Stand-in for an outside library (FarPoint.* grid) that can't be had: cell borders.
using System.Drawing;

namespace FarPoint.Win
{
    /// <summary>A border drawn around a cell.</summary>
    public partial interface IBorder
    {
        /// <summary>The room the border takes on each side of the cell.</summary>
        Inset Inset { get; }
        void Paint(Graphics g, int x, int y, int width, int height);
    }

    /// <summary>Lines of one colour and width on the chosen sides of a cell.</summary>
    public partial class LineBorder : IBorder
    {
        public LineBorder(Color color) : this(color, 1, true, true, true, true) { }
        public LineBorder(Color color, int thickness, bool left, bool top, bool right, bool bottom)
        {
            Color = color; Thickness = thickness; Left = left; Top = top; Right = right; Bottom = bottom;
        }
        public Color Color { get; private set; }
        public int Thickness { get; private set; }
        public Inset Inset { get { return new Inset(Left ? Thickness : 0, Top ? Thickness : 0, Right ? Thickness : 0, Bottom ? Thickness : 0); } }
        public bool Left { get; private set; }
        public bool Top { get; private set; }
        public bool Right { get; private set; }
        public bool Bottom { get; private set; }

        public void Paint(Graphics g, int x, int y, int width, int height)
        {
            var r = new Rectangle(x, y, width, height);
            using (var pen = new Pen(Color, Thickness))
            {
                if (Left) g.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom - 1);
                if (Top) g.DrawLine(pen, r.Left, r.Top, r.Right - 1, r.Top);
                if (Right) g.DrawLine(pen, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1);
                if (Bottom) g.DrawLine(pen, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1);
            }
        }
    }
}
