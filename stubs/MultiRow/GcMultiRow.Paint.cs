// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: plain painting of the grid.
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class GcMultiRow
    {
        private static readonly Color SelectionColor = Color.FromArgb(204, 224, 255);

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            g.Clear(BackColor);
            Rectangle rowsArea = RowsArea;
            foreach (var pair in SectionBounds())
            {
                bool isRow = pair.Key is Row;
                if (isRow && !pair.Value.IntersectsWith(rowsArea)) continue;
                g.SetClip(isRow ? rowsArea : ClientRectangle);
                PaintSection(g, pair.Key, pair.Value);
            }
            g.ResetClip();
        }

        private void PaintSection(Graphics g, Section section, Rectangle bounds)
        {
            using (var back = new SolidBrush(section.BackColor.IsEmpty ? SystemColors.Window : section.BackColor))
                g.FillRectangle(back, bounds);
            foreach (Cell cell in section.Cells)
                PaintCell(g, cell, new Rectangle(bounds.Location + (Size)cell.Location, cell.Size));
            if (section.Border != null) section.Border.Draw(g, bounds);
        }

        /// <summary>Back colour, the cell's own content, the text as formatted, an error icon, the border, then the current-cell frame.</summary>
        private void PaintCell(Graphics g, Cell cell, Rectangle r)
        {
            CellStyle style = cell.EffectiveStyle;
            Color backColor = cell.Selected ? SelectionColor : !style.BackColor.IsEmpty ? style.BackColor : cell.DefaultBackColor;
            if (!backColor.IsEmpty)
                using (var back = new SolidBrush(backColor)) g.FillRectangle(back, r);
            cell.PaintContent(g, r);

            string text = cell == _editingCell ? "" : cell.DisplayText;
            if (!string.IsNullOrEmpty(text))
            {
                MultiRowContentAlignment align = style.TextAlign == MultiRowContentAlignment.NotSet ? cell.DefaultTextAlign : style.TextAlign;
                using (var format = new StringFormat())
                using (var fore = new SolidBrush(style.ForeColor.IsEmpty ? ForeColor : style.ForeColor))
                {
                    int a = (int)align;
                    format.Alignment = (a & 0x444) != 0 ? StringAlignment.Far : (a & 0x222) != 0 ? StringAlignment.Center : StringAlignment.Near;
                    format.LineAlignment = a >= 0x100 ? StringAlignment.Far : a >= 0x10 ? StringAlignment.Center : StringAlignment.Near;
                    if (style.Multiline != MultiRowTriState.True) format.FormatFlags |= StringFormatFlags.NoWrap;
                    format.Trimming = StringTrimming.EllipsisCharacter;
                    Rectangle textBounds = Rectangle.Inflate(cell.TextArea(r), -2, -1);
                    if (style.TextVertical == MultiRowTriState.True)
                    {
                        // Vertical text: drawn turned a quarter to the right, top to bottom.
                        var state = g.Save();
                        g.TranslateTransform(textBounds.Right, textBounds.Top);
                        g.RotateTransform(90f);
                        g.DrawString(text, style.Font ?? Font, fore, new RectangleF(0, 0, textBounds.Height, textBounds.Width), format);
                        g.Restore(state);
                    }
                    else g.DrawString(text, style.Font ?? Font, fore, textBounds, format);
                }
            }

            PaintErrorIcon(g, cell, r);
            BorderBase border = style.Border ?? cell.DefaultBorder;
            if (border != null) border.Draw(g, r);
            if (cell == _current)
                using (var pen = new Pen(SystemColors.Highlight, 2f))
                    g.DrawRectangle(pen, r.X + 1, r.Y + 1, r.Width - 2, r.Height - 2);
        }
    }
}
