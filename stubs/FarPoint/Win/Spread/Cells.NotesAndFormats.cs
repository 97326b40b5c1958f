// Stand-in for an outside library (FarPoint.* grid) that can't be had: notes, spans, formats and sparkline grouping of cells; more of rows, columns and headers.
using System;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    public partial class Cell
    {
        /// <summary>The cell's note (shown as a red mark in its corner, or as a sticky note beside it).</summary>
        public string Note
        {
            get { var n = sheet.Note(r1, c1, false); return n == null ? null : n.Text; }
            set { for (int r = r1; r <= r2; r++) for (int c = c1; c <= c2; c++) sheet.Note(r, c, true).Text = value; sheet.Changed(); }
        }

        public NoteStyle NoteStyle
        {
            get { var n = sheet.Note(r1, c1, false); return n == null ? NoteStyle.PopupNote : n.Style; }
            set { for (int r = r1; r <= r2; r++) for (int c = c1; c <= c2; c++) sheet.Note(r, c, true).Style = value; sheet.Changed(); }
        }

        /// <summary>Drops the cell's own border.</summary>
        public void ResetBorder() { Each(i => i.Style.Border = null); }

        /// <summary>The .NET format a plain cell shows its value in ("n", "C", "P", "M/d/yyyy", ...).</summary>
        public string ParseFormatString
        {
            get { return sheet.FormatString(r1, c1); }
            set { for (int r = r1; r <= r2; r++) for (int c = c1; c <= c2; c++) sheet.SetFormat(r, c, value, sheet.FormatInfo(r, c)); }
        }

        /// <summary>The culture data of ParseFormatString; the very object set is kept, so changing it later counts.</summary>
        public IFormatProvider ParseFormatInfo
        {
            get { return sheet.FormatInfo(r1, c1); }
            set { for (int r = r1; r <= r2; r++) for (int c = c1; c <= c2; c++) sheet.SetFormat(r, c, sheet.FormatString(r, c), value); }
        }

        /// <summary>Puts the line, column and win/loss sparklines of the block into this cell's sparkline group.</summary>
        public void GroupSparkline(CellRange range) { sheet.GroupSparkline(r1, c1, range); }
    }

    public partial class Column
    {
        /// <summary>Whether the column offers an auto-filter.</summary>
        public bool AllowAutoFilter
        {
            get { return sheet.FilterColumns.Contains(first) || sheet.FilterColumns.Contains(-1); }
            set { for (int c = first; c <= last; c++) { if (value) sheet.FilterColumns.Add(c); else sheet.FilterColumns.Remove(c); } sheet.Changed(); }
        }
    }

    public partial class ColumnHeader
    {
        NamedStyle defaultStyle = new NamedStyle("ColumnHeaderDefault");
        public NamedStyle DefaultStyle { get { return defaultStyle; } set { defaultStyle = value; sheet.Changed(); } }
    }

    public partial class RowHeader
    {
        NamedStyle defaultStyle = new NamedStyle("RowHeaderDefault");
        public NamedStyle DefaultStyle { get { return defaultStyle; } set { defaultStyle = value; sheet.Changed(); } }
    }
}
