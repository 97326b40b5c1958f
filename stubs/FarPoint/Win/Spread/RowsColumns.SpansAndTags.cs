// Stand-in for an outside library (FarPoint.* grid) that can't be had: inserting rows and columns, columns by tag, spans and borders (part 001).
using System;
using System.Globalization;

namespace FarPoint.Win.Spread
{
    public partial class Rows
    {
        /// <summary>Inserts count empty rows before row index.</summary>
        public void Add(int index, int count) { sheet.InsertRows(index, count); }

        /// <summary>Makes rows index to index + count an outline group; stored, not drawn.</summary>
        public void AddRangeGroup(int index, int count) { sheet.rangeGroups.Add(new[] { index, count }); }
    }

    public partial class Row
    {
        public FarPoint.Win.IBorder Border
        {
            get { var i = Info(first, false); return i == null ? null : i.Style.Border; }
            set { Each(i => i.Style.Border = value); }
        }
    }

    public partial class Columns
    {
        /// <summary>The first column whose Tag equals the given tag, or null.</summary>
        public Column this[string tag]
        {
            get
            {
                for (int c = 0; c < sheet.ColumnCount; c++)
                    if (Equals(sheet.Columns[c].Tag, tag)) return this[c];
                return null;
            }
        }

        /// <summary>Inserts count empty columns before column index.</summary>
        public void Add(int index, int count) { sheet.InsertColumns(index, count); }

        public void Remove(int index, int count) { sheet.RemoveColumns(index, count); }
    }

    public partial class Column
    {
        public object Tag
        {
            get { var i = Info(first, false); return i == null ? null : i.Tag; }
            set { Each(i => i.Tag = value); }
        }

        /// <summary>Whether the user may drag the column's width; stored.</summary>
        public bool Resizable
        {
            get { bool b; return !sheet.resizable.TryGetValue(first, out b) || b; }
            set { for (int c = first; c <= last; c++) sheet.resizable[c] = value; }
        }

        public FarPoint.Win.IBorder Border
        {
            get { var i = Info(first, false); return i == null ? null : i.Style.Border; }
            set { Each(i => i.Style.Border = value); }
        }
    }

    public partial class ColumnHeader
    {
        HeaderAutoText autoText = HeaderAutoText.Letters;

        /// <summary>What unlabelled header cells show: Blank shows nothing.</summary>
        public HeaderAutoText AutoText { get { return autoText; } set { autoText = value; sheet.Changed(); } }
    }

    public partial class RowHeader
    {
        public Columns Columns { get { return new Columns(sheet, SheetView.Area.RowHeader); } }
    }

    public partial class Cells
    {
        /// <summary>The cell at an A1 address such as "G5".</summary>
        public Cell this[string address]
        {
            get
            {
                int i = 0, column = 0;
                while (i < address.Length && char.IsLetter(address[i])) column = column * 26 + (char.ToUpperInvariant(address[i++]) - 'A' + 1);
                int row = int.Parse(address.Substring(i), CultureInfo.InvariantCulture) - 1;
                return this[row, column - 1];
            }
        }
    }

    public partial class Cell
    {
        int[] Span() { return sheet.Models.Span.Find(r1, c1); }

        /// <summary>The number of columns the cell spans from its own place (1: none).</summary>
        public int ColumnSpan
        {
            get { var s = Span(); return s != null && s[0] == r1 && s[1] == c1 ? s[3] : 1; }
            set { sheet.Models.Span.Add(r1, c1, RowSpan, Math.Max(1, value)); sheet.Changed(); }
        }

        public int RowSpan
        {
            get { var s = Span(); return s != null && s[0] == r1 && s[1] == c1 ? s[2] : 1; }
            set { sheet.Models.Span.Add(r1, c1, Math.Max(1, value), ColumnSpan); sheet.Changed(); }
        }

        /// <summary>The indent of the cell's text in pixels; stored.</summary>
        public int TextIndent
        {
            get { int v; return sheet.textIndents.TryGetValue(SheetView.Key(r1, c1), out v) ? v : 0; }
            set { sheet.textIndents[SheetView.Key(r1, c1)] = value; }
        }
    }
}
