// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: plain painting of the grid.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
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
            // Everything is laid out in unzoomed units and drawn at ZoomFactor.
            g.ScaleTransform(_zoomFactor, _zoomFactor);
            // Each pane of a split view is drawn with the scroll positions of its bands.
            int activeX = _bandX, activeY = _bandY;
            try
            {
                for (int bx = 0; bx <= _splitX.Count; bx++)
                    for (int by = 0; by <= _splitY.Count; by++)
                    {
                        UseBands(bx, by);
                        Rectangle rowsArea = RowsArea;
                        var all = new Rectangle(rowsArea.Left, 0, rowsArea.Width, LogicalClientSize.Height);
                        foreach (var pair in SectionBounds())
                        {
                            bool isRow = pair.Key is Row;
                            if (isRow && !pair.Value.IntersectsWith(rowsArea)) continue;
                            g.SetClip(isRow ? RowClip((Row)pair.Key) : all);
                            PaintSection(g, pair.Key, pair.Value);
                        }
                    }
            }
            finally
            {
                UseBands(activeX, activeY);
            }
            g.ResetClip();
            PaintSplitBars(g);
        }

        private void PaintSection(Graphics g, Section section, Rectangle bounds)
        {
            using (var back = new SolidBrush(section.BackColor.IsEmpty ? SystemColors.Window : section.BackColor))
                g.FillRectangle(back, bounds);
            // Frozen cells are drawn last, over the cells that scroll under them.
            foreach (Cell cell in section.Cells)
                if (FrozenShift(cell) == 0) PaintCell(g, cell, CellBounds(cell, bounds));
            foreach (Cell cell in section.Cells)
            {
                if (FrozenShift(cell) == 0) continue;
                Rectangle r = CellBounds(cell, bounds);
                using (var back = new SolidBrush(section.BackColor.IsEmpty ? SystemColors.Window : section.BackColor)) g.FillRectangle(back, r);
                PaintCell(g, cell, r);
            }
            if (section.Border != null) section.Border.Draw(g, bounds);
        }

        /// <summary>CellPainting first (a handler may draw the cell itself); then the background, the content, the border and the current-cell frame.</summary>
        private void PaintCell(Graphics g, Cell cell, Rectangle r)
        {
            CellStyle style = cell.InheritedStyle;
            if (CellPainting != null)
            {
                // The handler draws in control pixels: bounds at ZoomFactor, no scaling, clipped to the cell.
                GraphicsState state = g.Save();
                var device = new Rectangle((int)Math.Round(r.X * _zoomFactor), (int)Math.Round(r.Y * _zoomFactor),
                    (int)Math.Round(r.Width * _zoomFactor), (int)Math.Round(r.Height * _zoomFactor));
                RectangleF clip = g.ClipBounds;
                g.ResetTransform();
                g.SetClip(new RectangleF(clip.X * _zoomFactor, clip.Y * _zoomFactor, clip.Width * _zoomFactor, clip.Height * _zoomFactor));
                g.IntersectClip(device);
                object value = cell.Value;
                var e = new CellPaintingEventArgs(cell, g, device, style, value == null || value is DBNull ? "" : value, cell.FormattedValue);
                try { CellPainting(this, e); }
                finally { g.Restore(state); }
                if (e.Handled) return;
            }
            // CellFormatting may change the style as well as the value, so it runs before anything is drawn.
            bool applied = false;
            object shown = cell == _editingCell && _editingControl != null ? "" : FormatForDisplay(cell, style, out applied);
            PaintCellBackground(g, cell, r, style);
            PaintCellContent(g, cell, r, style, shown, applied);
            PaintCellBorder(g, cell, r, style);
            if (cell == _current)
                using (var pen = new Pen(SystemColors.Highlight, 2f))
                    g.DrawRectangle(pen, r.X + 1, r.Y + 1, r.Width - 2, r.Height - 2);
        }

        /// <summary>Back colour (or the selection colour, or a flat header's), gradient and hatch pattern.</summary>
        internal void PaintCellBackground(Graphics g, Cell cell, Rectangle r, CellStyle style)
        {
            Color backColor = cell.Selected ? (!style.SelectionBackColor.IsEmpty && style.SelectionBackColor != SystemColors.Highlight ? style.SelectionBackColor : SelectionColor)
                : !style.BackColor.IsEmpty ? style.BackColor : cell.DefaultBackColor;
            var header = cell as HeaderCell;
            if (header != null && header.FlatStyle == FlatStyle.Flat && !cell.Selected)
                backColor = header.FlatAppearance.MouseOverBackColor.IsEmpty ? ControlPaint.Light(SystemColors.Highlight, 1.5f) : header.FlatAppearance.MouseOverBackColor;
            if (!backColor.IsEmpty)
                using (var back = new SolidBrush(backColor)) g.FillRectangle(back, r);
            if (!cell.Selected && style.GradientStyle != GradientStyle.None && style.GradientColors != null && style.GradientColors.Length >= 1 && r.Width > 0 && r.Height > 0)
            {
                float angle = style.GradientDirection == GradientDirection.Vertical || style.GradientDirection == GradientDirection.Top || style.GradientDirection == GradientDirection.TopToBottom ? 90f
                    : style.GradientDirection == GradientDirection.BackwardDiagonal || style.GradientDirection == GradientDirection.Backward ? 135f
                    : style.GradientDirection == GradientDirection.DiagonalRight ? 45f : 0f;
                using (var brush = new LinearGradientBrush(r, style.GradientColors[0], style.GradientColors[style.GradientColors.Length - 1], angle))
                {
                    if (style.GradientDirection == GradientDirection.Center) brush.SetBlendTriangularShape(0.5f);
                    g.FillRectangle(brush, r);
                }
            }
            if (style.PatternStyle >= 0 && style.PatternStyle <= (MultiRowHatchStyle)52 && !style.PatternColor.IsEmpty)
                using (var hatch = new HatchBrush((HatchStyle)(int)style.PatternStyle, style.PatternColor, Color.Transparent))
                    g.FillRectangle(hatch, r);
        }

        /// <summary>The cell's own drawing (check box, image, bar...), else its text as formatted; then validation marks and header glyphs.</summary>
        private void PaintCellContent(Graphics g, Cell cell, Rectangle r, CellStyle style, object shown, bool applied)
        {
            if (!cell.PaintContent(g, r, style))
            {
                // A cell shows its own text (a check box its caption, rich text its plain text) unless CellFormatting changed it.
                bool editing = cell == _editingCell && _editingControl != null;
                string text = cell.FormattedValueType != typeof(string) || (!applied && !editing && Equals(shown, cell.FormattedValue)) ? cell.DisplayText
                    : Convert.ToString(shown, System.Globalization.CultureInfo.CurrentCulture);
                if (string.IsNullOrEmpty(text) && style.NullValue != null && (cell.Value == null || cell.Value is DBNull)) text = Convert.ToString(style.NullValue);
                if (!string.IsNullOrEmpty(text)) DrawCellText(g, cell, r, style, text);
            }
            if (cell.InvalidLineColor != null)
                using (var pen = new Pen(cell.InvalidLineColor.Value, 2f)) g.DrawLine(pen, r.Left + 1, r.Bottom - 2, r.Right - 2, r.Bottom - 2);
            PaintErrorIcon(g, cell, r);
            var header = cell as ColumnHeaderCell;
            if (header != null)
            {
                if (header.SortGlyphDirection != SortOrder.None)
                {
                    int x = r.Right - (header.DropDownList != null ? 28 : 12), y = r.Top + r.Height / 2;
                    Point[] glyph = header.SortGlyphDirection == SortOrder.Ascending
                        ? new[] { new Point(x, y + 3), new Point(x + 8, y + 3), new Point(x + 4, y - 3) }
                        : new[] { new Point(x, y - 3), new Point(x + 8, y - 3), new Point(x + 4, y + 3) };
                    g.FillPolygon(SystemBrushes.ControlDark, glyph);
                }
                if (header.DropDownList != null)
                {
                    var button = new Rectangle(r.Right - ColumnHeaderCell.DropDownButtonWidth, r.Top + 2, ColumnHeaderCell.DropDownButtonWidth - 2, r.Height - 4);
                    ControlPaint.DrawComboButton(g, button, ButtonState.Flat);
                }
            }
        }

        /// <summary>Text in the style's font, colour and alignment; turned by TextAngle or set vertically; shadowed by TextEffect.</summary>
        private void DrawCellText(Graphics g, Cell cell, Rectangle r, CellStyle style, string text)
        {
            MultiRowContentAlignment align = style.TextAlign == MultiRowContentAlignment.NotSet ? cell.DefaultTextAlign : style.TextAlign;
            Color foreColor = cell.Selected && !style.SelectionForeColor.IsEmpty && style.SelectionForeColor != SystemColors.HighlightText ? style.SelectionForeColor
                : style.ForeColor.IsEmpty ? ForeColor : style.ForeColor;
            Font font = style.Font ?? Font;
            using (var format = new StringFormat())
            using (var fore = new SolidBrush(foreColor))
            {
                int a = (int)align;
                format.Alignment = (a & 0x444) != 0 ? StringAlignment.Far : (a & 0x222) != 0 ? StringAlignment.Center : StringAlignment.Near;
                format.LineAlignment = a >= 0x100 ? StringAlignment.Far : a >= 0x10 ? StringAlignment.Center : StringAlignment.Near;
                if (style.Multiline != MultiRowTriState.True && style.WordWrap != MultiRowTriState.True) format.FormatFlags |= StringFormatFlags.NoWrap;
                format.Trimming = StringTrimming.EllipsisCharacter;
                Padding padding = style.Padding;
                Rectangle area = cell.TextArea(r);
                Rectangle textBounds = Rectangle.Inflate(new Rectangle(area.Left + padding.Left + style.TextIndent, area.Top + padding.Top,
                    area.Width - padding.Horizontal - style.TextIndent, area.Height - padding.Vertical), -2, -1);
                GraphicsState state = g.Save();
                RectangleF layout = textBounds;
                if (style.TextVertical == MultiRowTriState.True)
                {
                    // Vertical text: drawn turned a quarter to the right, top to bottom.
                    g.TranslateTransform(textBounds.Right, textBounds.Top);
                    g.RotateTransform(90f);
                    layout = new RectangleF(0, 0, textBounds.Height, textBounds.Width);
                }
                else if (style.TextAngle != 0f)
                {
                    // Turned about the cell's centre, counter-clockwise.
                    g.TranslateTransform(textBounds.Left + textBounds.Width / 2f, textBounds.Top + textBounds.Height / 2f);
                    g.RotateTransform(-style.TextAngle);
                    float side = (float)Math.Sqrt(textBounds.Width * textBounds.Width + textBounds.Height * textBounds.Height);
                    layout = new RectangleF(-side / 2f, -textBounds.Height / 2f, side, textBounds.Height);
                    format.Alignment = StringAlignment.Center;
                }
                if (style.TextEffect != TextEffect.Flat)
                {
                    RectangleF shadow = layout;
                    shadow.Offset(style.TextEffect == TextEffect.Inset ? -1 : 1, style.TextEffect == TextEffect.Inset ? -1 : 1);
                    using (var shade = new SolidBrush(style.TextEffect == TextEffect.Raised ? Color.White : Color.Gray))
                        g.DrawString(text, font, shade, shadow, format);
                }
                g.DrawString(text, font, fore, layout, format);
                g.Restore(state);
            }
        }

        internal void PaintCellBorder(Graphics g, Cell cell, Rectangle r, CellStyle style)
        {
            BorderBase border = style.Border ?? cell.DefaultBorder;
            if (border != null) border.Draw(g, r);
        }
    }
}
