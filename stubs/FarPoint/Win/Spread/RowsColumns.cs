// Stand-in for an outside library (FarPoint.* grid) that can't be had: rows and columns of a sheet or header.
using System;
using System.Drawing;
using FarPoint.Win.Spread.CellType;

namespace FarPoint.Win.Spread
{
    /// <summary>The rows of a sheet: [i] one row, [i, j] rows i to j, Default the setting every row starts with.</summary>
    public partial class Rows
    {
        readonly SheetView sheet;
        readonly SheetView.Area area;
        internal Rows(SheetView sheet, SheetView.Area area) { this.sheet = sheet; this.area = area; }

        public Row this[int index] { get { return new Row(sheet, area, index, index); } }
        public Row this[int first, int last] { get { return new Row(sheet, area, first, last); } }
        public Row Default { get { return new Row(sheet, area, -1, -1); } }
        public Row Get(int index) { return this[index]; }

        public int Count
        {
            get { return area == SheetView.Area.ColumnHeader ? sheet.ColumnHeader.RowCount : sheet.RowCount; }
            set { if (area == SheetView.Area.ColumnHeader) sheet.ColumnHeader.RowCount = value; else sheet.RowCount = value; }
        }
    }

    /// <summary>One row or a run of rows; setting sets each, reading reads the first.</summary>
    public partial class Row
    {
        readonly SheetView sheet;
        readonly SheetView.Area area;
        readonly int first, last;
        internal Row(SheetView sheet, SheetView.Area area, int first, int last) { this.sheet = sheet; this.area = area; this.first = first; this.last = last; }

        public int Index { get { return first; } }

        SheetView.Info Info(int r, bool create) { return sheet.RowInfo(area, r, create); }

        void Each(Action<SheetView.Info> set)
        {
            for (int r = first; r <= last; r++) set(Info(r, true));
            sheet.Changed();
        }

        public float Height { get { return sheet.RowHeight(area, first); } set { Each(i => i.Size = value); } }
        public bool Visible { get { var i = Info(first, false); return i == null || i.Visible; } set { Each(i => i.Visible = value); } }
        public Color BackColor { get { var i = Info(first, false); return i == null ? Color.Empty : i.Style.BackColor ?? Color.Empty; } set { Each(i => i.Style.BackColor = value); } }
        public BaseCellType CellType { get { var i = Info(first, false); return i == null ? null : i.Style.CellType; } set { Each(i => i.Style.CellType = value); } }
        public string StyleName { get { var i = Info(first, false); return i == null ? null : i.Style.StyleName; } set { Each(i => i.Style.StyleName = value); } }
        public CellHorizontalAlignment HorizontalAlignment { get { var i = Info(first, false); return i == null ? CellHorizontalAlignment.General : i.Style.HorizontalAlignment ?? CellHorizontalAlignment.General; } set { Each(i => i.Style.HorizontalAlignment = value); } }
    }

    /// <summary>The columns of a sheet: [i] one column, [i, j] columns i to j, [-1] (or Default) every column.</summary>
    public partial class Columns
    {
        readonly SheetView sheet;
        readonly SheetView.Area area;
        internal Columns(SheetView sheet, SheetView.Area area) { this.sheet = sheet; this.area = area; }

        public Column this[int index] { get { return new Column(sheet, area, index, index); } }
        public Column this[int first, int last] { get { return new Column(sheet, area, first, last); } }
        public Column Default { get { return new Column(sheet, area, -1, -1); } }
        public Column Get(int index) { return this[index]; }
        /// <summary>
        /// In this stub Count is the sheet's column count whatever the area, unlike Spread, where
        /// the columns reached through RowHeader.Columns are the row header's own and their count
        /// is its column count.
        /// </summary>
        public int Count { get { return sheet.ColumnCount; } set { sheet.ColumnCount = value; } }
    }

    /// <summary>One column or a run of columns; index -1 stands for every column.</summary>
    public partial class Column
    {
        readonly SheetView sheet;
        readonly SheetView.Area area;
        readonly int first, last;
        internal Column(SheetView sheet, SheetView.Area area, int first, int last) { this.sheet = sheet; this.area = area; this.first = first; this.last = last; }

        public int Index { get { return first; } }

        /// <summary>
        /// The area is ignored here, so in this stub the row header's columns read and write the
        /// same settings as the sheet's columns of the same index, unlike Spread, where row header
        /// columns keep their own width, visibility and style.
        /// </summary>
        SheetView.Info Info(int c, bool create) { return sheet.ColumnInfo(c, create); }

        void Each(Action<SheetView.Info> set)
        {
            for (int c = first; c <= last; c++) set(Info(c, true));
            sheet.Changed();
        }

        /// <summary>The text of the column's header cell (the last header row).</summary>
        public string Label
        {
            get { return sheet.HeaderText(sheet.ColumnHeader.RowCount - 1, first); }
            set { for (int c = first; c <= last; c++) sheet.HeaderInfo(sheet.ColumnHeader.RowCount - 1, c, true).Text = value; sheet.Changed(); }
        }

        public float Width { get { return sheet.ColumnWidth(first); } set { Each(i => i.Size = value); } }
        public bool Visible { get { var i = Info(first, false); return i == null || i.Visible; } set { Each(i => i.Visible = value); } }
        public bool AllowAutoSort
        {
            get { var i = Info(first, false); var all = Info(-1, false); return (i != null && i.AllowAutoSort) || (all != null && all.AllowAutoSort); }
            set { Each(i => i.AllowAutoSort = value); }
        }

        /// <summary>A formula for every cell of the column, written for row 0: its relative references follow each row.</summary>
        public string Formula
        {
            get { var i = Info(first, false); return i == null || i.Formula == null ? "" : i.Formula.Text; }
            set { for (int c = first; c <= last; c++) sheet.SetFormula(Info(c, true), sheet.FormulaText(value, 0, c)); }
        }

        public Color BackColor { get { var i = Info(first, false); return i == null ? Color.Empty : i.Style.BackColor ?? Color.Empty; } set { Each(i => i.Style.BackColor = value); } }
        public Color ForeColor { get { var i = Info(first, false); return i == null ? Color.Empty : i.Style.ForeColor ?? Color.Empty; } set { Each(i => i.Style.ForeColor = value); } }
        public Font Font { get { var i = Info(first, false); return i == null ? null : i.Style.Font; } set { Each(i => i.Style.Font = value); } }
        public bool Locked { get { var i = Info(first, false); return i != null && (i.Style.Locked ?? false); } set { Each(i => i.Style.Locked = value); } }
        public BaseCellType CellType { get { var i = Info(first, false); return i == null ? null : i.Style.CellType; } set { Each(i => i.Style.CellType = value); } }
        public string StyleName { get { var i = Info(first, false); return i == null ? null : i.Style.StyleName; } set { Each(i => i.Style.StyleName = value); } }
        public CellHorizontalAlignment HorizontalAlignment { get { var i = Info(first, false); return i == null ? CellHorizontalAlignment.General : i.Style.HorizontalAlignment ?? CellHorizontalAlignment.General; } set { Each(i => i.Style.HorizontalAlignment = value); } }
        public CellVerticalAlignment VerticalAlignment { get { var i = Info(first, false); return i == null ? CellVerticalAlignment.General : i.Style.VerticalAlignment ?? CellVerticalAlignment.General; } set { Each(i => i.Style.VerticalAlignment = value); } }
    }

    /// <summary>The header above the columns: its cells hold the column labels.</summary>
    public partial class ColumnHeader
    {
        readonly SheetView sheet;
        int rowCount = 1;
        internal ColumnHeader(SheetView sheet) { this.sheet = sheet; Visible = true; }

        public bool Visible { get; set; }
        public int RowCount { get { return rowCount; } set { rowCount = Math.Max(1, value); sheet.Changed(); } }
        public Cells Cells { get { return new Cells(sheet, SheetView.Area.ColumnHeader); } }
        public Rows Rows { get { return new Rows(sheet, SheetView.Area.ColumnHeader); } }
    }

    /// <summary>The header left of the rows: it shows the row numbers.</summary>
    public partial class RowHeader
    {
        readonly SheetView sheet;
        internal RowHeader(SheetView sheet) { this.sheet = sheet; Visible = true; }

        public bool Visible { get; set; }
        public Cells Cells { get { return new Cells(sheet, SheetView.Area.RowHeader); } }
    }
}
