// Stand-in for an outside library (FarPoint.* grid) that can't be had: cells and blocks of cells.
using System;
using System.Drawing;
using FarPoint.Win.Spread.CellType;

namespace FarPoint.Win.Spread
{
    /// <summary>The cells of a sheet or header: [row, column] is one cell, [row, column, row2, column2] a block.</summary>
    public partial class Cells
    {
        readonly SheetView sheet;
        readonly SheetView.Area area;
        internal Cells(SheetView sheet, SheetView.Area area) { this.sheet = sheet; this.area = area; }

        public Cell this[int row, int column] { get { return new Cell(sheet, area, row, column, row, column); } }

        public Cell this[int row, int column, int row2, int column2] { get { return new Cell(sheet, area, row, column, row2, column2); } }

        public Cell Get(int row, int column) { return this[row, column]; }
    }

    /// <summary>A cell or a block of cells: setting a property sets it on each, reading reads the first.</summary>
    public partial class Cell
    {
        readonly SheetView sheet;
        readonly SheetView.Area area;
        readonly int r1, c1, r2, c2;

        internal Cell(SheetView sheet, SheetView.Area area, int row, int column, int row2, int column2)
        {
            this.sheet = sheet; this.area = area; r1 = row; c1 = column; r2 = row2; c2 = column2;
        }

        public Row Row { get { return new Row(sheet, area, r1, r1); } }
        public Column Column { get { return new Column(sheet, area, c1, c1); } }

        SheetView.Info First(bool create)
        {
            return sheet.AreaInfo(area, r1, c1, create);
        }

        void Each(Action<SheetView.Info> set)
        {
            for (int r = r1; r <= r2; r++)
                for (int c = c1; c <= c2; c++)
                    set(sheet.AreaInfo(area, r, c, true));
            sheet.Changed();
        }

        public object Value
        {
            get { if (area != SheetView.Area.Cells) return Text; return sheet.GetValue(r1, c1); }
            set
            {
                if (area != SheetView.Area.Cells) { Text = value == null ? null : value.ToString(); return; }
                for (int r = r1; r <= r2; r++) for (int c = c1; c <= c2; c++) sheet.SetValue(r, c, value);
            }
        }

        /// <summary>The cell's text as shown; setting it parses the text with the cell type.</summary>
        public string Text
        {
            get
            {
                if (area == SheetView.Area.ColumnHeader) return sheet.HeaderText(r1, c1);
                if (area == SheetView.Area.RowHeader) { var i = First(false); return i != null && i.Text != null ? i.Text : (r1 + 1).ToString(); }
                return sheet.GetText(r1, c1);
            }
            set
            {
                if (area != SheetView.Area.Cells) { Each(i => i.Text = value); return; }
                for (int r = r1; r <= r2; r++) for (int c = c1; c <= c2; c++) sheet.SetText(r, c, value);
            }
        }

        public string Formula
        {
            get { var i = First(false); return i == null || i.Formula == null ? "" : i.Formula.Text; }
            set { for (int r = r1; r <= r2; r++) for (int c = c1; c <= c2; c++) sheet.SetFormula(sheet.CellInfo(r, c, true), sheet.FormulaText(value, r, c)); }
        }

        public object Tag
        {
            get { var i = First(false); return i == null ? null : i.Tag; }
            set { Each(i => i.Tag = value); }
        }

        public BaseCellType CellType
        {
            get { var i = First(false); return i == null ? null : i.Style.CellType; }
            set { Each(i => i.Style.CellType = value); }
        }

        public bool Locked
        {
            get { return area == SheetView.Area.Cells ? sheet.StyleValue(r1, c1, b => b.Locked) ?? false : true; }
            set { Each(i => i.Style.Locked = value); }
        }

        public Color BackColor
        {
            get { var i = First(false); return i == null ? Color.Empty : i.Style.BackColor ?? Color.Empty; }
            set { Each(i => i.Style.BackColor = value); }
        }

        public Color ForeColor
        {
            get { var i = First(false); return i == null ? Color.Empty : i.Style.ForeColor ?? Color.Empty; }
            set { Each(i => i.Style.ForeColor = value); }
        }

        public Font Font
        {
            get { var i = First(false); return i == null ? null : i.Style.Font; }
            set { Each(i => i.Style.Font = value); }
        }

        public CellHorizontalAlignment HorizontalAlignment
        {
            get { var i = First(false); return i == null ? CellHorizontalAlignment.General : i.Style.HorizontalAlignment ?? CellHorizontalAlignment.General; }
            set { Each(i => i.Style.HorizontalAlignment = value); }
        }

        public CellVerticalAlignment VerticalAlignment
        {
            get { var i = First(false); return i == null ? CellVerticalAlignment.General : i.Style.VerticalAlignment ?? CellVerticalAlignment.General; }
            set { Each(i => i.Style.VerticalAlignment = value); }
        }

        public FarPoint.Win.IBorder Border
        {
            get { var i = First(false); return i == null ? null : i.Style.Border; }
            set { Each(i => i.Style.Border = value); }
        }

        public string StyleName
        {
            get { var i = First(false); return i == null ? null : i.Style.StyleName; }
            set { Each(i => i.Style.StyleName = value); }
        }
    }
}
