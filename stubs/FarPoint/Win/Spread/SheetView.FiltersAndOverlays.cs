// Stand-in for an outside library (FarPoint.* grid) that can't be had: a sheet's selections, frozen bands, auto-filter, notes, shapes, sparklines, conditional formats, custom functions and formats.
using System;
using System.Collections.Generic;
using System.Drawing;
using FarPoint.CalcEngine;
using FarPoint.Win.Spread.Chart;
using FarPoint.Win.Spread.DrawingSpace;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    public enum AutoFilterMode { EnhancedContextMenu = 0, FilterGadget = 1, FilterBar = 2 }

    public enum NoteStyle { PopupNote = 0, StickyNote = 1 }

    public partial class SheetView : IWorkbookSource
    {
        #region workbook

        /// <summary>The sheet of the same grid with the name (ignoring case), or null.</summary>
        internal SheetView FindSheet(string name)
        {
            if (string.Equals(SheetName, name, StringComparison.OrdinalIgnoreCase)) return this;
            if (FpSpread == null) return null;
            foreach (var s in FpSpread.Sheets) if (string.Equals(s.SheetName, name, StringComparison.OrdinalIgnoreCase)) return s;
            return null;
        }

        ICellSource IWorkbookSource.Sheet(string name) { return FindSheet(name); }

        /// <summary>After a change on this sheet, the other sheets of the grid work out their formulas again (they may read this one).</summary>
        void RecalculateWorkbook()
        {
            if (FpSpread == null || recalcSuspended > 0) return;
            for (int pass = 0; pass < FpSpread.Sheets.Count; pass++)
            {
                bool any = false;
                foreach (var s in FpSpread.Sheets)
                {
                    if (s == this) continue;
                    var changed = s.Recalculate(false);
                    if (changed.Count == 0) continue;
                    any = true;
                    s.Changed();
                    s.OnCellsChanged(changed);
                }
                if (!any) break;
            }
        }

        /// <summary>Makes a function known to formulas by its name.</summary>
        public void AddCustomFunction(FunctionInfo function)
        {
            Formula.Functions[function.Name] = function.Call;
        }

        #endregion

        #region selection

        public SelectionPolicy SelectionPolicy { get; set; }

        internal event EventHandler SelectionChanged;

        /// <summary>Every selected block; -1 in Row or Column marks whole columns or rows.</summary>
        public CellRange[] GetSelections()
        {
            return selections.ConvertAll(r => new CellRange(r.Y, r.X, r.Height, r.Width)).ToArray();
        }

        /// <summary>The index-th selected block, or null.</summary>
        public CellRange GetSelection(int index)
        {
            if (index < 0 || index >= selections.Count) return null;
            var r = selections[index];
            return new CellRange(r.Y, r.X, r.Height, r.Width);
        }

        /// <summary>Replaces the last selected block (the one being dragged out).</summary>
        internal void ExtendSelection(int row, int column, int rowCount, int columnCount)
        {
            if (selections.Count > 0) selections.RemoveAt(selections.Count - 1);
            AddSelection(row, column, rowCount, columnCount);
        }

        void SelectionsChanged()
        {
            Changed();
            var h = SelectionChanged; if (h != null) h(this, EventArgs.Empty);
        }

        void ActiveCellMoved()
        {
            if (FpSpread != null) FpSpread.OnActiveCellMoved(this);
        }

        #endregion

        #region frozen bands

        int frozenRows, frozenColumns, trailingRows, trailingColumns;

        static int Count(int value, int limit, string name)
        {
            if (value < 0 || value > limit) throw new ArgumentOutOfRangeException(name, value, name + " must be between 0 and " + limit + ".");
            return value;
        }

        /// <summary>Rows kept at the top while the rest scrolls.</summary>
        public int FrozenRowCount { get { return frozenRows; } set { frozenRows = Count(value, RowCount, "FrozenRowCount"); Changed(); } }
        public int FrozenColumnCount { get { return frozenColumns; } set { frozenColumns = Count(value, ColumnCount, "FrozenColumnCount"); Changed(); } }
        /// <summary>Rows kept at the bottom while the rest scrolls.</summary>
        public int FrozenTrailingRowCount { get { return trailingRows; } set { trailingRows = Count(value, RowCount, "FrozenTrailingRowCount"); Changed(); } }
        public int FrozenTrailingColumnCount { get { return trailingColumns; } set { trailingColumns = Count(value, ColumnCount, "FrozenTrailingColumnCount"); Changed(); } }

        #endregion

        #region auto-filter

        AutoFilterMode autoFilterMode;
        readonly Dictionary<int, string> filters = new Dictionary<int, string>();
        readonly HashSet<int> filteredOut = new HashSet<int>();
        internal readonly HashSet<int> FilterColumns = new HashSet<int>();

        /// <summary>How the filter of a column is offered: a menu from a header button (with sorting), a plain list from the button, or a bar below the headers.</summary>
        public AutoFilterMode AutoFilterMode { get { return autoFilterMode; } set { autoFilterMode = value; Changed(); } }

        /// <summary>The filter value a column shows, or null when it shows every row.</summary>
        internal string FilterOf(int column) { string f; return filters.TryGetValue(column, out f) ? f : null; }

        /// <summary>Keeps shown only the rows whose text in the column is the value (null shows all again); the other filters stay.</summary>
        internal void AutoFilterColumn(int column, string value)
        {
            if (value == null) filters.Remove(column); else filters[column] = value;
            foreach (var r in filteredOut) RowInfo(Area.Cells, r, true).Visible = true;
            filteredOut.Clear();
            for (int r = 0; r < RowCount; r++)
                foreach (var f in filters)
                    if (GetText(r, f.Key) != f.Value) { filteredOut.Add(r); RowInfo(Area.Cells, r, true).Visible = false; break; }
            Changed();
        }

        /// <summary>The different texts of a column, sorted, for its filter list.</summary>
        internal List<string> FilterValues(int column)
        {
            var set = new SortedSet<string>(StringComparer.CurrentCulture);
            for (int r = 0; r < RowCount; r++) set.Add(GetText(r, column));
            return new List<string>(set);
        }

        #endregion

        #region sparklines, shapes and notes

        SparklineContainer sparklines;
        public SparklineContainer SparklineContainer { get { return sparklines ?? (sparklines = new SparklineContainer(this)); } }

        /// <summary>Gives each line, column or win/loss sparkline of the block a group of its own (with a copy of its group's setting).</summary>
        public void UngroupSparkline(CellRange range)
        {
            if (range == null) return;
            foreach (var group in new List<ISparklineGroup>(SparklineContainer))
            {
                var excel = group as ExcelSparklineGroup;
                if (excel == null || excel.Count < 2) continue;
                foreach (var item in new List<ISparkline>(excel))
                {
                    if (!range.Contains(item.Row, item.Column) || excel.Count < 2) continue;
                    excel.Remove(item);
                    var alone = new ExcelSparklineGroup(((ExcelSparklineSetting)excel.Setting).Copy(), (ISparklineRenderer)Activator.CreateInstance(excel.Renderer.GetType()));
                    alone.Add(item);
                    SparklineContainer.Add(alone);
                }
            }
        }

        /// <summary>Moves the line, column and win/loss sparklines of the block into the group of the sparkline at (row, column).</summary>
        internal void GroupSparkline(int row, int column, CellRange range)
        {
            ISparklineGroup target; ISparkline line;
            SparklineContainer.GetSparkline(row, column, out target, out line);
            if (!(target is ExcelSparklineGroup) || range == null) return;
            foreach (var group in new List<ISparklineGroup>(SparklineContainer))
            {
                if (group == target || !(group is ExcelSparklineGroup)) continue;
                foreach (var item in new List<ISparkline>(group))
                    if (range.Contains(item.Row, item.Column)) { group.Remove(item); target.Add(item); }
                if (group.Count == 0) SparklineContainer.Remove(group);
            }
        }

        internal readonly List<PSShape> Shapes = new List<PSShape>();

        public void AddShape(PSShape shape) { Shapes.Add(shape); Changed(); }

        NotesContainer notesContainer;
        public NotesContainer NotesContainer { get { return notesContainer ?? (notesContainer = new NotesContainer()); } }

        internal sealed class NoteInfo
        {
            public string Text;
            public NoteStyle Style;
            public Rectangle Bounds = new Rectangle(10, -10, 120, 40);
        }

        internal readonly Dictionary<long, NoteInfo> Notes = new Dictionary<long, NoteInfo>();

        internal NoteInfo Note(int row, int column, bool create)
        {
            NoteInfo n;
            if (!Notes.TryGetValue(Key(row, column), out n) && create) Notes[Key(row, column)] = n = new NoteInfo();
            return n;
        }

        /// <summary>Places a sticky note: x, y from the top-right corner of its cell, then its size.</summary>
        public void SetNoteBounds(int row, int column, int x, int y, int width, int height)
        {
            Note(row, column, true).Bounds = new Rectangle(x, y, width, height);
            Changed();
        }

        #endregion

        #region conditional formats and formats

        internal readonly List<KeyValuePair<CellRange[], IConditionalFormattingRule[]>> ConditionalFormats = new List<KeyValuePair<CellRange[], IConditionalFormattingRule[]>>();

        /// <summary>Gives the blocks the rules (an empty list of rules is taken and changes nothing).</summary>
        public void SetConditionalFormatting(CellRange[] ranges, IConditionalFormattingRule[] rules)
        {
            ConditionalFormats.Add(new KeyValuePair<CellRange[], IConditionalFormattingRule[]>(ranges, rules));
            Changed();
        }

        /// <summary>The rules that hold for the cell change its look: the rule of highest priority (lowest number) is applied last.</summary>
        void ApplyConditionalFormats(int row, int column, Appearance a)
        {
            if (ConditionalFormats.Count == 0) return;
            var hits = new List<KeyValuePair<CellRange[], IConditionalFormattingRule>>();
            foreach (var cf in ConditionalFormats)
                foreach (var range in cf.Key)
                    if (range.Contains(row, column)) { foreach (var rule in cf.Value) hits.Add(new KeyValuePair<CellRange[], IConditionalFormattingRule>(cf.Key, rule)); break; }
            hits.Sort((x, y) => y.Value.Priority.CompareTo(x.Value.Priority));
            foreach (var h in hits) { var rule = h.Value as ConditionalFormattingRule; if (rule != null) rule.Apply(this, h.Key, row, column, a); }
        }

        readonly Dictionary<long, KeyValuePair<string, IFormatProvider>> formats = new Dictionary<long, KeyValuePair<string, IFormatProvider>>();

        internal string FormatString(int row, int column)
        {
            KeyValuePair<string, IFormatProvider> f;
            return formats.TryGetValue(Key(row, column), out f) ? f.Key : null;
        }

        internal IFormatProvider FormatInfo(int row, int column)
        {
            KeyValuePair<string, IFormatProvider> f;
            return formats.TryGetValue(Key(row, column), out f) ? f.Value : null;
        }

        internal void SetFormat(int row, int column, string format, IFormatProvider info)
        {
            formats[Key(row, column)] = new KeyValuePair<string, IFormatProvider>(format, info);
            Changed();
        }

        /// <summary>What a cell paints: its value, or the value in the cell's format (kept to the right like a number).</summary>
        internal object PaintValue(int row, int column, Appearance a)
        {
            string text;
            if (!TryFormat(row, column, out text)) return GetValue(row, column);
            if (a.HorizontalAlignment == CellHorizontalAlignment.General) a.HorizontalAlignment = CellHorizontalAlignment.Right;
            return text;
        }

        /// <summary>A plain (text-typed) cell with a format shows its number or date in that format.</summary>
        bool TryFormat(int row, int column, out string text)
        {
            text = null;
            KeyValuePair<string, IFormatProvider> f;
            if (formats.Count == 0 || !formats.TryGetValue(Key(row, column), out f) || f.Key == null) return false;
            var v = GetValue(row, column);
            var type = Style(row, column, b => b.CellType, null);
            if (v == null || !(type == null || type is CellType.TextCellType) || !(v is IFormattable) || v is string) return false;
            text = ((IFormattable)v).ToString(f.Key, f.Value);
            return true;
        }

        #endregion
    }
}
