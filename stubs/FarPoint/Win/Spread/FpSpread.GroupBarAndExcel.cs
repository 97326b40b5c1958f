// Stand-in for an outside library (FarPoint.* grid) that can't be had: settings, combo events, printing to PDF and saving as Excel of the grid (part 001).
using System;
using System.Collections.Generic;
using System.IO;
using NPOI.HSSF.UserModel;
using NPOI.SS.UserModel;
using NPOI.SS.Util;

namespace FarPoint.Win.Spread
{
    public partial class FpSpread
    {
        readonly SpreadScrollBar verticalScrollBar = new SpreadScrollBar();

        /// <summary>The renderer of the grid's frame and buttons; null paints them plainly (the only way here).</summary>
        public object InterfaceRenderer { get; set; }
        /// <summary>Draws the frame of the active cell in place of the grid's own.</summary>
        public IFocusIndicatorRenderer FocusRenderer { get; set; }
        public SpreadScrollBar VerticalScrollBar { get { return verticalScrollBar; } }
        /// <summary>Whether long text runs into empty neighbours; stored.</summary>
        public bool AllowCellOverflow { get; set; }
        public bool AllowUserFormulas { get; set; }
        /// <summary>Whether the user may drag columns to other places; stored.</summary>
        public bool AllowColumnMove { get; set; }
        public string GroupBarText { get; set; }

        /// <summary>Stored: the grid shows one viewport.</summary>
        public void SetViewportLeftColumn(int rowViewportIndex, int columnViewportIndex, int column) { }

        public void SetActiveViewport(int rowViewportIndex, int columnViewportIndex, int unused) { }

        public void PrintSheet(SheetView sheet) { PrintSheet(sheets.IndexOf(sheet)); }

        /// <summary>Raised when a combo cell's list opens; EditingControl is the cell's GeneralEditor.</summary>
        public event EditorNotifyEventHandler ComboDropDown;
        /// <summary>Raised when a combo cell's list closes; EditingControl is the cell's GeneralEditor.</summary>
        public event EditorNotifyEventHandler ComboCloseUp;

        internal void RaiseComboDropDown(System.Windows.Forms.Control editor) { Raise(ComboDropDown, editor); }
        internal void RaiseComboCloseUp(System.Windows.Forms.Control editor) { Raise(ComboCloseUp, editor); }
        internal void RaiseComboSelChange(System.Windows.Forms.Control list) { OnComboSelChange(Args(list)); }

        void Raise(EditorNotifyEventHandler handler, System.Windows.Forms.Control editor) { if (handler != null) handler(this, Args(editor)); }

        EditorNotifyEventArgs Args(System.Windows.Forms.Control control)
        {
            var s = ActiveSheet;
            return new EditorNotifyEventArgs(GetRootWorkbook(), control, s == null ? 0 : s.ActiveRowIndex, s == null ? 0 : s.ActiveColumnIndex);
        }

        /// <summary>Paints a group header row of a grouped sheet as one band with its text; false for other rows.</summary>
        bool PaintGroupHeader(System.Drawing.Graphics g, SheetView s, int row, System.Drawing.Rectangle band, System.Drawing.Font font)
        {
            var grouped = s.Models.Data as Model.GroupDataModel;
            if (grouped == null || !grouped.IsGroupHeader(row)) return false;
            var a = new Appearance { BackColor = s.GroupBarBackColor.IsEmpty ? System.Drawing.SystemColors.Control : s.GroupBarBackColor, Font = new System.Drawing.Font(font, System.Drawing.FontStyle.Bold) };
            using (var back = new System.Drawing.SolidBrush(a.BackColor)) g.FillRectangle(back, band);
            CellType.BaseCellType.DrawText(g, band, a, grouped.HeaderText(row), a.ForeColor, false);
            return true;
        }

        int GroupBarHeight(SheetView s) { return s.GroupBarVisible ? 24 : 0; }

        /// <summary>Paints the group bar above the column headers: a plain band in GroupBarBackColor with GroupBarText (or a prompt).</summary>
        void PaintGroupBar(System.Drawing.Graphics g, SheetView s)
        {
            if (GroupBarHeight(s) == 0) return;
            var a = new Appearance { BackColor = s.GroupBarBackColor.IsEmpty ? System.Drawing.SystemColors.Control : s.GroupBarBackColor, Font = Font };
            var band = new System.Drawing.Rectangle(0, 0, ViewSize.Width, GroupBarHeight(s));
            using (var back = new System.Drawing.SolidBrush(a.BackColor)) g.FillRectangle(back, band);
            CellType.BaseCellType.DrawText(g, band, a, GroupBarText ?? "Drag a column header here to group by that column.", a.ForeColor, false);
        }

        /// <summary>A column header dragged onto the group bar groups the rows by that column through a GroupDataModel.</summary>
        void DropOnGroupBar(System.Drawing.Point p, int column)
        {
            var s = ActiveSheet;
            if (s == null || !s.AllowGroup || p.Y < 0 || p.Y / Zoom >= GroupBarHeight(s)) return;
            var grouped = s.Models.Data as Model.GroupDataModel;
            if (grouped == null) s.Models.Data = grouped = new Model.GroupDataModel(s.Models.Data);
            grouped.Group(new[] { new SortInfo(column, true) });
        }

        /// <summary>Saves every sheet's values as an Excel 97-2003 workbook (.xls): texts, numbers, dates, formula results and spans;
        /// dates, amounts of currency cells and fractions of percent cells carry their number format.</summary>
        public bool SaveExcel(string fileName, FarPoint.Excel.ExcelSaveFlags flags)
        {
            StopCellEditing();
            var book = new HSSFWorkbook();
            var styles = new Dictionary<string, ICellStyle>();
            Func<string, ICellStyle> style = f =>
            {
                if (!styles.ContainsKey(f)) { styles[f] = book.CreateCellStyle(); styles[f].DataFormat = book.CreateDataFormat().GetFormat(f); }
                return styles[f];
            };
            foreach (var s in sheets)
            {
                var sheet = book.CreateSheet(string.IsNullOrEmpty(s.SheetName) ? "Sheet" + (book.NumberOfSheets + 1) : s.SheetName);
                for (int r = 0; r < s.RowCount; r++)
                {
                    IRow row = null;
                    for (int c = 0; c < s.ColumnCount && c < 256; c++)
                    {
                        var value = s.GetValue(r, c);
                        if (value == null || value is DBNull || value is System.Drawing.Image) continue;
                        if (row == null) row = sheet.CreateRow(r);
                        var cell = row.CreateCell(c);
                        if (value is DateTime) { cell.SetCellValue((DateTime)value); cell.CellStyle = style("yyyy-mm-dd"); }
                        else if (value is bool) cell.SetCellValue((bool)value);
                        else if (CellType.BaseCellType.IsNumeric(value))
                        {
                            cell.SetCellValue(Convert.ToDouble(value));
                            var format = ExcelFormat(s.GetCellType(r, c));
                            if (format != null) cell.CellStyle = style(format);
                        }
                        else cell.SetCellValue(value.ToString());
                    }
                }
                for (int c = 0; c < s.ColumnCount && c < 256; c++) sheet.SetColumnWidth(c, (int)Math.Min(255 * 256, s.ColumnWidth(c) / 7 * 256));
                foreach (var span in s.Models.Span.All())
                    if (span[2] > 1 || span[3] > 1)
                        sheet.AddMergedRegion(new CellRangeAddress(span[0], span[0] + span[2] - 1, span[1], span[1] + span[3] - 1));
            }
            using (var stream = File.Create(fileName)) book.Write(stream);
            return true;
        }

        /// <summary>The Excel number format of a currency or percent cell type with its decimals; null for other types.</summary>
        static string ExcelFormat(CellType.BaseCellType type)
        {
            var n = type as CellType.NumberCellType;
            if (!(n is CellType.CurrencyCellType || n is CellType.PercentCellType)) return null;
            string decimals = n.DecimalPlaces > 0 ? "." + new string('0', n.DecimalPlaces) : "";
            return n is CellType.PercentCellType ? "0" + decimals + "%"
                : "\"" + ((CellType.CurrencyCellType)n).CurrencySymbol + "\"" + (n.ShowSeparator ? "#,##0" : "0") + decimals;
        }
    }
}

namespace FarPoint.Win.Spread.Model
{
    public partial class SheetSpanModel
    {
        internal List<int[]> All() { return new List<int[]>(spans); }
    }
}
