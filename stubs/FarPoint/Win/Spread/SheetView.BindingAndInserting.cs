// Stand-in for an outside library (FarPoint.* grid) that can't be had: binding by column, inserted rows and columns, selections, sorting and settings of a sheet (part 001).
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Globalization;
using System.Text.RegularExpressions;
using FarPoint.CalcEngine;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    public partial class SheetView
    {
        bool autoGenerateColumns = true, dataAllowAddNew, groupBarVisible;
        readonly List<Rectangle> selections = new List<Rectangle>();
        internal readonly Dictionary<int, bool> resizable = new Dictionary<int, bool>();
        internal readonly List<int[]> rangeGroups = new List<int[]>();
        internal readonly Dictionary<long, int> textIndents = new Dictionary<long, int>();

        void ResetBinding()
        {
            autoGenerateColumns = true; dataAllowAddNew = false;
            selections.Clear(); resizable.Clear(); rangeGroups.Clear(); textIndents.Clear();
            FrozenColumnCount = 0;
        }

        public ReferenceStyle ReferenceStyle { get; set; }
        public FarPoint.Win.VisualStyles VisualStyles { get; set; }
        public HeaderAutoText RowHeaderAutoText { get; set; }
        /// <summary>Whether a column header dropped on the group bar groups the rows by that column.</summary>
        public bool AllowGroup { get; set; }
        public Color GroupBarBackColor { get; set; }
        /// <summary>Whether the group bar shows above the column headers.</summary>
        public bool GroupBarVisible { get { return groupBarVisible; } set { groupBarVisible = value; Changed(); } }

        /// <summary>When set (the default), binding a DataSource shows every source column; otherwise BindDataColumn picks them.</summary>
        public bool AutoGenerateColumns { get { return autoGenerateColumns; } set { autoGenerateColumns = value; } }

        /// <summary>When set, a bound sheet shows an empty last row; a value entered there adds a row to the source.</summary>
        public bool DataAllowAddNew
        {
            get { return dataAllowAddNew; }
            set { dataAllowAddNew = value; var m = data as DefaultSheetDataModel; if (m != null) m.AllowAddNew = value; Recalculate(true); Changed(); }
        }

        /// <summary>Shows the bound source's named column in a sheet column.</summary>
        public void BindDataColumn(int column, string field)
        {
            var m = data as DefaultSheetDataModel;
            if (m == null) return;
            m.BindColumn(column, field);
            Recalculate(true); Changed();
        }

        /// <summary>A model that rebuilt its rows (a GroupDataModel grouped again) is shown anew.</summary>
        void Data_Changed(object sender, SheetDataModelEventArgs e) { if (e.Type == SheetDataModelEventType.ModelChanged) BoundRowsChanged(); }

        internal void BoundRowsChanged()
        {
            if (activeRow >= RowCount) activeRow = Math.Max(0, RowCount - 1);
            var changed = Recalculate(false);
            Changed();
            OnCellsChanged(changed);
        }

        public void AddColumns(int column, int count) { InsertColumns(column, count); }

        public float GetPreferredRowHeight(int row)
        {
            var font = FpSpread != null ? FpSpread.Font : System.Windows.Forms.Control.DefaultFont;
            int h = (int)DefaultRowHeight - 4;
            for (int c = 0; c < ColumnCount; c++)
            {
                var text = GetText(row, c);
                if (text.Length > 0) h = Math.Max(h, System.Windows.Forms.TextRenderer.MeasureText(text, GetAppearance(row, c, font).Font).Height);
            }
            return h + 4;
        }

        /// <summary>The number of selected blocks.</summary>
        public int SelectionCount { get { return selections.Count; } }

        public void AddSelection(int row, int column, int rowCount, int columnCount)
        {
            selections.Add(new Rectangle(column, row, columnCount, rowCount));
            SelectionsChanged();
        }

        public void ClearSelection() { selections.Clear(); SelectionsChanged(); }

        internal bool IsSelected(int row, int column)
        {
            foreach (var s in selections) if (row >= s.Y && row < s.Bottom && column >= s.X && column < s.Right) return true;
            return false;
        }

        /// <summary>Sorts the rows by a column; the indicator is not drawn.</summary>
        public void AutoSortColumn(int column, bool ascending, bool showIndicator) { SortRows(column, ascending); }

        #region inserting and removing rows and columns

        /// <summary>Inserts empty rows: the rows below move down with their values, styles, spans and formulas, and formulas follow the moved cells.</summary>
        internal void InsertRows(int at, int count)
        {
            var m = data as DefaultSheetDataModel;
            if (m != null) m.InsertRows(at, count); else data.RowCount += count;
            Func<int, int> move = r => r >= at ? r + count : r;
            cells = MoveKeys<long>(cells, k => Key(move((int)(k >> 20)), (int)(k & 0xFFFFF)));
            rows = MoveKeys<int>(rows, r => r < 0 ? r : move(r));
            Models.Span.Move((r, c) => new[] { move(r), c }, (r, n) => r < at && r + n > at ? n + count : n, null);
            ShiftFormulas(at, count, true);
            var changed = Recalculate(true);
            Changed();
            OnCellsChanged(changed);
        }

        /// <summary>Inserts empty columns: the columns right of them move with their binding, values, labels, tags, widths and styles.</summary>
        internal void InsertColumns(int at, int count)
        {
            var m = data as DefaultSheetDataModel;
            if (m != null) m.InsertColumns(at, count); else data.ColumnCount += count;
            MoveColumns(c => c >= at ? c + count : c);
            ShiftFormulas(at, count, false);
            Recalculate(true); Changed();
        }

        internal void RemoveColumns(int at, int count)
        {
            var m = data as DefaultSheetDataModel;
            if (m != null) m.RemoveColumns(at, count); else data.ColumnCount = Math.Max(0, data.ColumnCount - count);
            MoveColumns(c => c < at ? c : c < at + count ? (int?)null : c - count);
            Recalculate(true); Changed();
        }

        /// <summary>Moves every column's settings to the column move gives (null drops them).</summary>
        void MoveColumns(Func<int, int?> move)
        {
            Func<long, long?> key = k => { var c = move((int)(k & 0xFFFFF)); return c.HasValue ? Key((int)(k >> 20), c.Value) : (long?)null; };
            cells = MoveKeys(cells, key);
            headerCells = MoveKeys(headerCells, key);
            columns = MoveKeys<int>(columns, c => c < 0 ? c : move(c));
            Models.Span.Move((r, c) => move(c).HasValue ? new[] { r, move(c).Value } : null, null, null);
            Models.ColumnHeaderSpan.Move((r, c) => move(c).HasValue ? new[] { r, move(c).Value } : null, null, null);
        }

        static Dictionary<K, Info> MoveKeys<K>(Dictionary<K, Info> d, Func<K, K?> move) where K : struct
        {
            var moved = new Dictionary<K, Info>();
            foreach (var kv in d) { var k = move(kv.Key); if (k.HasValue) moved[k.Value] = kv.Value; }
            return moved;
        }

        static readonly Regex a1Reference = new Regex(@"(?<![A-Za-z0-9_$.""])(\$?)([A-Za-z]{1,3})(\$?)(\d+)(?![A-Za-z0-9_(])");

        /// <summary>Moves the references of cell formulas at or past a row (or column) by count.</summary>
        void ShiftFormulas(int at, int count, bool shiftRows)
        {
            foreach (var info in cells.Values)
            {
                if (info.Formula == null) continue;
                var text = a1Reference.Replace(info.Formula.Text, match =>
                {
                    int row = int.Parse(match.Groups[4].Value, CultureInfo.InvariantCulture) - 1;
                    int column = ColumnNumber(match.Groups[2].Value);
                    if (shiftRows && row >= at) row += count;
                    if (!shiftRows && column >= at) column += count;
                    return match.Groups[1].Value + ColumnName(column) + match.Groups[3].Value + (row + 1).ToString(CultureInfo.InvariantCulture);
                });
                if (text != info.Formula.Text) info.Formula = Formula.Parse(text);
            }
        }

        static int ColumnNumber(string letters)
        {
            int c = 0;
            foreach (char ch in letters.ToUpperInvariant()) c = c * 26 + (ch - 'A' + 1);
            return c - 1;
        }

        static readonly Regex r1c1Reference = new Regex(@"(?<![A-Za-z0-9_$.])R(\[-?\d+\]|\d+)?C(\[-?\d+\]|\d+)?(?![A-Za-z0-9_(])");

        /// <summary>A formula as the sheet keeps it: in the R1C1 style its references become A1 references seen from the formula's cell.</summary>
        internal string FormulaText(string text, int row, int column)
        {
            if (ReferenceStyle != ReferenceStyle.R1C1 || string.IsNullOrEmpty(text)) return text;
            return r1c1Reference.Replace(text, match =>
                ColumnName(Part(match.Groups[2].Value, column)) + (Part(match.Groups[1].Value, row) + 1).ToString(CultureInfo.InvariantCulture));
        }

        /// <summary>R1C1 part: empty is the formula's own row or column, [n] is relative to it, n is absolute (1-based).</summary>
        internal static int Part(string part, int own)
        {
            if (part.Length == 0) return own;
            if (part[0] == '[') return own + int.Parse(part.Substring(1, part.Length - 2), CultureInfo.InvariantCulture);
            return int.Parse(part, CultureInfo.InvariantCulture) - 1;
        }

        #endregion
    }
}

namespace FarPoint.Win.Spread.Model
{
    public partial class SheetSpanModel
    {
        /// <summary>Moves each block's corner (null drops the block) and resizes it by row or column count.</summary>
        internal void Move(Func<int, int, int[]> corner, Func<int, int, int> rowCount, Func<int, int, int> columnCount)
        {
            var moved = new System.Collections.Generic.List<int[]>();
            foreach (var s in spans)
            {
                var at = corner(s[0], s[1]);
                if (at == null) continue;
                moved.Add(new[] { at[0], at[1], rowCount == null ? s[2] : rowCount(s[0], s[2]), columnCount == null ? s[3] : columnCount(s[1], s[3]) });
            }
            spans.Clear();
            spans.AddRange(moved);
        }
    }
}
