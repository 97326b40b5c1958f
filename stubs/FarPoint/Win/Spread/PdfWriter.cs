// Stand-in for an outside library (FarPoint.* grid) that can't be had: writing a sheet's cells to a PDF file (through PDFsharp).
using System;
using System.Collections.Generic;
using PdfSharp.Drawing;
using PdfSharp.Fonts;
using PdfSharp.Pdf;

namespace FarPoint.Win.Spread
{
    /// <summary>Lays the shown rows and columns of a sheet out as a table of text on Letter pages, headers on top of each page.</summary>
    internal static class PdfWriter
    {
        const double Margin = 36, RowHeight = 14;

        public static void Write(SheetView sheet, string fileName)
        {
            if (GlobalFontSettings.FontResolver == null)
                GlobalFontSettings.FontResolver = new PdfSharp.Snippets.Font.FailsafeFontResolver();
            var columns = new List<int>();
            double total = 0;
            for (int c = 0; c < sheet.ColumnCount; c++) if (sheet.ColumnVisible(c)) { columns.Add(c); total += sheet.ColumnWidth(c); }
            var font = new XFont("Arial", 8, XFontStyleEx.Regular, new XPdfFontOptions(PdfFontEncoding.WinAnsi));
            var bold = new XFont("Arial", 8, XFontStyleEx.Bold, new XPdfFontOptions(PdfFontEncoding.WinAnsi));
            using (var doc = new PdfDocument())
            {
                doc.Options.CompressContentStreams = false;
                doc.Info.Title = sheet.SheetName;
                PdfPage page = null;
                XGraphics g = null;
                double y = 0, scale = 1;
                for (int r = 0; r < sheet.RowCount; r++)
                {
                    if (!sheet.RowVisible(r)) continue;
                    if (page == null || y + RowHeight > page.Height.Point - Margin)
                    {
                        if (g != null) g.Dispose();
                        page = doc.AddPage();
                        page.Orientation = PdfSharp.PageOrientation.Landscape;
                        g = XGraphics.FromPdfPage(page);
                        scale = total <= 0 ? 1 : Math.Min(1, (page.Width.Point - 2 * Margin) / total);
                        y = Margin;
                        DrawRow(g, columns, sheet, scale, y, bold, c => sheet.HeaderText(sheet.ColumnHeader.RowCount - 1, c));
                        y += RowHeight;
                    }
                    int row = r;
                    DrawRow(g, columns, sheet, scale, y, font, c => sheet.GetText(row, c));
                    y += RowHeight;
                }
                if (page == null) doc.AddPage();
                if (g != null) g.Dispose();
                doc.Save(fileName);
            }
        }

        static void DrawRow(XGraphics g, List<int> columns, SheetView sheet, double scale, double y, XFont font, Func<int, string> text)
        {
            double x = Margin;
            foreach (var c in columns)
            {
                double w = sheet.ColumnWidth(c) * scale;
                var rect = new XRect(x, y, w, RowHeight);
                g.DrawRectangle(XPens.LightGray, rect);
                var s = text(c) ?? "";
                while (s.Length > 0 && g.MeasureString(s, font).Width > w - 4) s = s.Substring(0, s.Length - 1);
                g.DrawString(s, font, XBrushes.Black, new XRect(x + 2, y, w - 4, RowHeight), XStringFormats.CenterLeft);
                x += w;
            }
        }
    }
}
