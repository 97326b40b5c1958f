// Stand-in for an outside library (FarPoint.* grid) that can't be had: printing a sheet to a PDF file with PDFsharp (part 001).
using System;
using System.Drawing;
using System.IO;
using PdfSharp.Drawing;
using PdfSharp.Fonts;
using PdfSharp.Pdf;

namespace FarPoint.Win.Spread
{
    public partial class FpSpread
    {
        /// <summary>Raised printing: with PrintToPdf the sheet goes to its PdfFileName.</summary>
        void PrintTo(SheetView sheet)
        {
            if (sheet.PrintInfo != null && sheet.PrintInfo.PrintToPdf && !string.IsNullOrEmpty(sheet.PrintInfo.PdfFileName))
                SheetPdf.Write(sheet, sheet.PrintInfo.PdfFileName, Font);
        }
    }

    /// <summary>
    /// Writes a sheet's shown text to a PDF file: its visible rows and columns from the top left to the last cell that
    /// holds a value, laid out by their sizes (scaled to the page width), with the cells' fonts, alignment and spans.
    /// Cells with a colour other than white are filled with it. The text is kept readable in the file (WinAnsi, uncompressed).
    /// </summary>
    internal static class SheetPdf
    {
        sealed class FontResolver : IFontResolver
        {
            const string Folder = "/usr/share/fonts/truetype/dejavu/";
            public FontResolverInfo ResolveTypeface(string familyName, bool bold, bool italic)
            {
                return new FontResolverInfo("DejaVuSans" + (bold ? "-Bold" : "") + (italic ? (bold ? "Oblique" : "-Oblique") : ""));
            }
            public byte[] GetFont(string faceName) { return File.ReadAllBytes(Folder + faceName + ".ttf"); }
        }

        public static void Write(SheetView s, string fileName, Font defaultFont)
        {
            if (GlobalFontSettings.FontResolver == null) GlobalFontSettings.FontResolver = new FontResolver();
            int lastRow = -1, lastColumn = -1;
            for (int r = 0; r < s.RowCount; r++)
                for (int c = 0; c < s.ColumnCount; c++)
                    if (s.RowVisible(r) && s.ColumnVisible(c) && s.GetValue(r, c) != null) { lastRow = r; lastColumn = Math.Max(lastColumn, c); }
            var doc = new PdfDocument();
            doc.Options.CompressContentStreams = false;
            doc.Options.NoCompression = true;
            const double margin = 36;
            PdfPage page = null;
            XGraphics g = null;
            double width = 0;
            for (int c = 0; c <= lastColumn; c++) if (s.ColumnVisible(c)) width += s.ColumnWidth(c);
            double y = 0, scale = 1;
            for (int r = 0; r <= lastRow || page == null; r++)
            {
                if (page == null || (r <= lastRow && y + s.RowHeight(SheetView.Area.Cells, r) * scale > page.Height.Point - margin))
                {
                    if (g != null) g.Dispose();
                    page = doc.AddPage();
                    // Unlike Spread, which prints columns that do not fit on further pages, this
                    // stub shrinks all the columns to fit one page width and breaks the sheet only
                    // between rows; for example, 1,000 points of columns on a 612-point-wide page
                    // give a scale of (612 − 72) / 1000 = 0.54.
                    scale = width <= 0 ? 1 : Math.Min(1, (page.Width.Point - 2 * margin) / width);
                    g = XGraphics.FromPdfPage(page);
                    y = margin + (s.PrintInfo != null && s.PrintInfo.Margin != null ? s.PrintInfo.Margin.Top : 0);
                }
                if (r > lastRow || !s.RowVisible(r)) continue;
                double h = s.RowHeight(SheetView.Area.Cells, r) * scale, x = margin;
                for (int c = 0; c <= lastColumn; c++)
                {
                    if (!s.ColumnVisible(c)) continue;
                    double w = s.ColumnWidth(c) * scale;
                    var span = s.Models.Span.Find(r, c);
                    if (span == null || (span[0] == r && span[1] == c))
                    {
                        double sw = w;
                        if (span != null) { sw = 0; for (int k = c; k < c + span[3] && k < s.ColumnCount; k++) if (s.ColumnVisible(k)) sw += s.ColumnWidth(k) * scale; }
                        DrawCell(g, s, r, c, new XRect(x, y, sw, h), defaultFont, scale);
                    }
                    x += w;
                }
                y += h;
            }
            if (g != null) g.Dispose();
            doc.Save(fileName);
        }

        static void DrawCell(XGraphics g, SheetView s, int r, int c, XRect rect, Font defaultFont, double scale)
        {
            var a = s.GetAppearance(r, c, defaultFont);
            if (a.BackColor.ToArgb() != System.Drawing.Color.White.ToArgb())
                g.DrawRectangle(new XSolidBrush(XColor.FromArgb(a.BackColor.ToArgb())), rect);
            var text = s.GetText(r, c);
            if (string.IsNullOrEmpty(text)) return;
            var f = a.Font ?? defaultFont;
            var style = f.Bold ? (f.Italic ? XFontStyleEx.BoldItalic : XFontStyleEx.Bold) : f.Italic ? XFontStyleEx.Italic : XFontStyleEx.Regular;
            // The cell's font family is ignored in this stub, unlike Spread, which prints each
            // cell in its own font: every cell is written in DejaVu Sans, keeping only its scaled
            // size (at least 4 points) and its bold or italic.
            var font = new XFont("DejaVu Sans", Math.Max(4, f.SizeInPoints * scale), style, new XPdfFontOptions(PdfFontEncoding.WinAnsi));
            var h = a.HorizontalAlignment;
            if (h == CellHorizontalAlignment.General) h = CellType.BaseCellType.IsNumeric(s.GetValue(r, c)) ? CellHorizontalAlignment.Right : CellHorizontalAlignment.Left;
            var format = h == CellHorizontalAlignment.Right ? XStringFormats.CenterRight : h == CellHorizontalAlignment.Center ? XStringFormats.Center : XStringFormats.CenterLeft;
            var state = g.Save();
            g.IntersectClip(rect);
            var inner = new XRect(rect.X + 2, rect.Y, Math.Max(0, rect.Width - 4), rect.Height);
            foreach (var line in text.Replace("\r\n", "\n").Split('\n'))
            {
                g.DrawString(line, font, new XSolidBrush(XColor.FromArgb(a.ForeColor.ToArgb())), inner, format);
                inner.Y += font.Height;
            }
            g.Restore(state);
        }
    }
}
