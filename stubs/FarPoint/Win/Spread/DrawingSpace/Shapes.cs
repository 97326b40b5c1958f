// Stand-in for an outside library (FarPoint.* grid) that can't be had: shapes drawn over a sheet, and controls embedded in it.
using System;
using System.Collections;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace FarPoint.Win.Spread.DrawingSpace
{
    public enum ChildActivationPolicy { Click = 0, DblClick = 1 }

    public enum Moving { None = 0 }

    public enum Sizing { None = 0 }

    /// <summary>A control placed on a sheet, which paints itself into the sheet until it is activated.</summary>
    public partial interface IEmbeddedControlSupport
    {
        ChildActivationPolicy ActivationPolicy { get; set; }
        Moving CanMove { get; set; }
        Sizing CanSize { get; set; }
        void ControlPaint(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor);
    }

    /// <summary>A shape at pixel bounds on the sheet (measured from the top-left corner of the cells).</summary>
    public abstract partial class PSShape
    {
        protected PSShape() { BackColor = Color.White; ForeColor = Color.Black; }
        internal Rectangle Bounds { get; private set; }
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
        public bool FlipHorizontal { get; set; }
        public void SetBounds(int x, int y, int width, int height) { Bounds = new Rectangle(x, y, width, height); }
        internal abstract void Paint(Graphics g, Rectangle r);
    }

    /// <summary>A filled rectangle that may show a text.</summary>
    public partial class RectangleShape : PSShape
    {
        public bool CanRenderText { get; set; }
        public string Text { get; set; }
        public Font Font { get; set; }

        internal override void Paint(Graphics g, Rectangle r)
        {
            using (var b = new SolidBrush(BackColor)) g.FillRectangle(b, r);
            using (var p = new Pen(ForeColor)) g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1);
            if (CanRenderText && !string.IsNullOrEmpty(Text))
                using (var b = new SolidBrush(ForeColor))
                using (var f = new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center })
                    g.DrawString(Text, Font ?? System.Windows.Forms.Control.DefaultFont, b, r, f);
        }
    }

    /// <summary>A line across its bounds, top-left to bottom-right (or top-right to bottom-left when flipped), with caps at its ends.</summary>
    public partial class LineShape : PSShape
    {
        public LineShape() { StartCap = EndCap = LineCap.Flat; }
        public LineCap StartCap { get; set; }
        public LineCap EndCap { get; set; }

        internal override void Paint(Graphics g, Rectangle r)
        {
            int x1 = FlipHorizontal ? r.Right : r.Left, x2 = FlipHorizontal ? r.Left : r.Right;
            using (var p = new Pen(ForeColor, 2) { StartCap = StartCap, EndCap = EndCap }) g.DrawLine(p, x1, r.Top, x2, r.Bottom);
        }
    }

    /// <summary>The sheet's container of sticky-note shapes: the cells it spans and the note objects it holds.</summary>
    public partial class NotesContainer
    {
        public NotesContainer() { ContainedObjects = new ArrayList(); }
        public string Name { get; set; }
        public int LeftColumn { get; set; }
        public int TopRow { get; set; }
        public int RightColumn { get; set; }
        public int BottomRow { get; set; }
        public bool FlipHorizontal { get; set; }
        public bool FlipVertical { get; set; }
        public bool IgnoreUpdateShapeLocation { get; set; }
        /// <summary>The note objects, as the form's resources give them (a missing one is null).</summary>
        public ArrayList ContainedObjects { get; private set; }
    }
}
