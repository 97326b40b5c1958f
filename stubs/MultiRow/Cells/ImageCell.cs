// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the image cell.
using System;
using System.Drawing;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A cell that shows its Value, an Image, fitted into the cell with its proportions kept.</summary>
    public partial class ImageCell : Cell
    {
        internal override string DisplayText { get { return ""; } }

        internal override Rectangle PaintContent(Graphics g, Rectangle bounds, CellStyle style)
        {
            var image = Value as Image;
            if (image != null && image.Width > 0 && image.Height > 0)
            {
                float scale = Math.Min(1f, Math.Min((float)bounds.Width / image.Width, (float)bounds.Height / image.Height));
                int width = (int)(image.Width * scale), height = (int)(image.Height * scale);
                g.DrawImage(image, bounds.Left + (bounds.Width - width) / 2, bounds.Top + (bounds.Height - height) / 2, width, height);
            }
            return bounds;
        }
    }
}
