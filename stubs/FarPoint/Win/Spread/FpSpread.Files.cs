// Stand-in for an outside library (FarPoint.* grid) that can't be had: opening workbooks (the plain XML layout and Excel files).
using System;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Xml;
using NPOI.SS.UserModel;

namespace FarPoint.Win.Spread
{
    public partial class FpSpread
    {
        /// <summary>
        /// Loads a workbook saved in the plain XML layout into the first sheet; false when the file can't be read.
        /// The layout: &lt;Spread&gt;&lt;Sheet Name RowCount ColumnCount ColumnHeader RowHeader&gt; holding
        /// &lt;Column Index Width/&gt;, &lt;Row Index Height/&gt;, &lt;Span Row Column RowCount ColumnCount/&gt; and
        /// &lt;Cell Row Column [Type="Number"] [Bold] [HorizontalAlignment] [BackColor] [ForeColor]&gt;value&lt;/Cell&gt;.
        /// </summary>
        public bool Open(string fileName)
        {
            // Only the first Sheet element of this plain layout is read, and only into the first
            // sheet; any other sheets stay as they were. The library's Open reads the whole
            // workbook from its own XML format.
            XmlDocument doc = new XmlDocument();
            try
            {
                if (!File.Exists(fileName)) return false;
                doc.Load(fileName);
            }
            catch (Exception) { return false; }
            var sheetNode = doc.DocumentElement == null ? null : doc.DocumentElement.SelectSingleNode("Sheet") as XmlElement;
            if (sheetNode == null) return false;
            StopCellEditing();
            if (sheets.Count == 0) sheets.Add(new SheetView());
            var s = sheets[0];
            s.Reset();
            s.BeginInit();
            s.SheetName = Attr(sheetNode, "Name") ?? "Sheet1";
            s.RowCount = Int(sheetNode, "RowCount", SheetView.DefaultRowCount);
            s.ColumnCount = Int(sheetNode, "ColumnCount", SheetView.DefaultColumnCount);
            s.ColumnHeader.Visible = Attr(sheetNode, "ColumnHeader") != "false";
            s.RowHeader.Visible = Attr(sheetNode, "RowHeader") != "false";
            foreach (XmlElement e in sheetNode.ChildNodes.OfType())
            {
                int row = Int(e, "Row", 0), column = Int(e, "Column", 0);
                switch (e.Name)
                {
                    case "Column": s.Columns[Int(e, "Index", 0)].Width = Int(e, "Width", (int)SheetView.DefaultColumnWidth); break;
                    case "Row": s.Rows[Int(e, "Index", 0)].Height = Int(e, "Height", (int)SheetView.DefaultRowHeight); break;
                    case "Span": s.Models.Span.Add(row, column, Int(e, "RowCount", 1), Int(e, "ColumnCount", 1)); break;
                    case "Cell":
                        var cell = s.Cells[row, column];
                        if (Attr(e, "Type") == "Number") s.SetValue(row, column, double.Parse(e.InnerText, CultureInfo.InvariantCulture), false);
                        else if (e.InnerText.Length > 0) s.SetValue(row, column, e.InnerText, false);
                        if (Attr(e, "Bold") == "true") cell.Font = new Font(Font, FontStyle.Bold);
                        if (Attr(e, "HorizontalAlignment") != null) cell.HorizontalAlignment = (CellHorizontalAlignment)Enum.Parse(typeof(CellHorizontalAlignment), Attr(e, "HorizontalAlignment"));
                        if (Attr(e, "BackColor") != null) cell.BackColor = ColorTranslator.FromHtml(Attr(e, "BackColor"));
                        if (Attr(e, "ForeColor") != null) cell.ForeColor = ColorTranslator.FromHtml(Attr(e, "ForeColor"));
                        break;
                }
            }
            s.EndInit();
            activeSheetIndex = 0;
            ResetScroll(); LayoutView(); Invalidate();
            return true;
        }

        static string Attr(XmlElement e, string name) { return e.HasAttribute(name) ? e.GetAttribute(name) : null; }

        static int Int(XmlElement e, string name, int fallback)
        {
            int v;
            return int.TryParse(Attr(e, name), NumberStyles.Integer, CultureInfo.InvariantCulture, out v) ? v : fallback;
        }

        /// <summary>Loads an Excel workbook (.xls or .xlsx), one sheet of the grid per worksheet; false when the file can't be read.</summary>
        public bool OpenExcel(string fileName)
        {
            // Only cell values, column widths and merged regions are brought in here, and a
            // formula cell brings only its cached result. The library's Excel import also brings
            // in cell formatting and the formulas themselves.
            IWorkbook book;
            try
            {
                using (var stream = File.OpenRead(fileName)) book = WorkbookFactory.Create(stream);
            }
            catch (Exception) { return false; }
            StopCellEditing();
            var first = sheets.Count > 0 ? sheets[0] : new SheetView();
            sheets.Clear();
            for (int i = 0; i < book.NumberOfSheets; i++)
            {
                var src = book.GetSheetAt(i);
                var s = i == 0 ? first : new SheetView();
                s.Reset();
                s.BeginInit();
                s.SheetName = src.SheetName;
                int rows = src.LastRowNum + 1, columns = 0;
                for (int r = 0; r < rows; r++) { var row = src.GetRow(r); if (row != null) columns = Math.Max(columns, (int)row.LastCellNum); }
                s.RowCount = Math.Max(rows, 1);
                s.ColumnCount = Math.Max(columns, 1);
                for (int c = 0; c < columns; c++) s.Columns[c].Width = (float)(src.GetColumnWidth(c) / 256.0 * 7 + 5);
                for (int r = 0; r < rows; r++)
                {
                    var row = src.GetRow(r);
                    if (row == null) continue;
                    foreach (var cell in row.Cells) s.SetValue(r, cell.ColumnIndex, ExcelValue(cell, cell.CellType), false);
                }
                for (int k = 0; k < src.NumMergedRegions; k++)
                {
                    var m = src.GetMergedRegion(k);
                    s.Models.Span.Add(m.FirstRow, m.FirstColumn, m.LastRow - m.FirstRow + 1, m.LastColumn - m.FirstColumn + 1);
                }
                s.EndInit();
                sheets.Add(s);
            }
            if (sheets.Count == 0) { first.Reset(); sheets.Add(first); }
            activeSheetIndex = 0;
            ResetScroll(); LayoutView(); Invalidate();
            return true;
        }

        static object ExcelValue(ICell cell, NPOI.SS.UserModel.CellType type)
        {
            switch (type)
            {
                case NPOI.SS.UserModel.CellType.Numeric:
                    return DateUtil.IsCellDateFormatted(cell) ? (object)cell.DateCellValue : cell.NumericCellValue;
                case NPOI.SS.UserModel.CellType.String: return cell.StringCellValue;
                case NPOI.SS.UserModel.CellType.Boolean: return cell.BooleanCellValue;
                case NPOI.SS.UserModel.CellType.Formula: return ExcelValue(cell, cell.CachedFormulaResultType);
                default: return null;
            }
        }
    }

    static class XmlExtensions
    {
        public static System.Collections.Generic.IEnumerable<XmlElement> OfType(this XmlNodeList nodes)
        {
            foreach (XmlNode n in nodes) { var e = n as XmlElement; if (e != null) yield return e; }
        }
    }
}
