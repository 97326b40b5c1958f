// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the image cell.
using System;
using System.Drawing;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>Shows its Image value in the middle of the cell, made smaller to fit when it is larger.</summary>
    public partial class ImageCell : Cell
    {
        internal override string DisplayText { get { return ""; } }

        internal override bool PaintContent(Graphics g, Rectangle bounds, CellStyle style)
        {
            Image image = Image; // an Image value, or image bytes
            if (image == null) return false;
            Rectangle room = Rectangle.Inflate(bounds, -2, -2);
            float scale = Math.Min(1f, Math.Min((float)room.Width / image.Width, (float)room.Height / image.Height));
            int width = (int)(image.Width * scale), height = (int)(image.Height * scale);
            g.DrawImage(image, room.X + (room.Width - width) / 2, room.Y + (room.Height - height) / 2, width, height);
            return false;
        }
    }
}
