// Stand-in for an outside library (FarPoint.* grid) that can't be had: one sheet of the grid (values, styles, formulas, events).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Text;
using FarPoint.CalcEngine;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    /// <summary>
    /// One sheet: its values live in a data model (Models.Data), its styles, sizes, spans and formulas in the sheet, so
    /// swapping the data model keeps them. Every change of a value recalculates the formulas at once and then raises
    /// CellChanged for the changed cell and for each formula cell whose result changed.
    /// </summary>
    public partial class SheetView : ISupportInitialize, ICellSource
    {
        internal const int DefaultRowCount = 500, DefaultColumnCount = 26;
        internal const float DefaultRowHeight = 20, DefaultColumnWidth = 60, DefaultHeaderHeight = 20, DefaultRowHeaderWidth = 40;

        internal enum Area { Cells, ColumnHeader, RowHeader }

        /// <summary>What one cell, row or column holds beside its value.</summary>
        internal sealed class Info
        {
            public readonly StyleBag Style = new StyleBag();
            public float? Size;
            public bool Visible = true;
            public string Text;           // header text (a column's label)
            public Formula Formula;
            public object Tag;
            public bool AllowAutoSort;
        }

        ISheetDataModel data;
        Dictionary<long, Info> cells, headerCells, rowHeaderCells;
        Dictionary<int, Info> rows, columns, headerRows;
        Dictionary<long, object> formulaValues;
        int activeRow, activeColumn, recalcSuspended;

        public SheetView() { Reset(); }

        public SheetView(string name) : this() { SheetName = name; }

        /// <summary>Back to a new sheet: 500 rows, 26 columns, no values, styles, spans or formulas.</summary>
        public void Reset()
        {
            var old = data as DefaultSheetDataModel;
            data = new DefaultSheetDataModel(DefaultRowCount, DefaultColumnCount);
            if (old != null) ((DefaultSheetDataModel)data).changed = old.changed;   // handlers of the values' changes stay
            ResetBinding();
            cells = new Dictionary<long, Info>(); headerCells = new Dictionary<long, Info>();
            rows = new Dictionary<int, Info>(); columns = new Dictionary<int, Info>(); headerRows = new Dictionary<int, Info>();
            formulaValues = new Dictionary<long, object>();
            rowHeaderCells = new Dictionary<long, Info>();
            Models = new SheetModels(this);
            NamedStyles = new NamedStyleCollection { Parent = () => FpSpread == null ? null : FpSpread.NamedStyles };
            DefaultStyle = new NamedStyle("Default");
            AlternatingRows = new AlternatingRows();
            ColumnHeader = new ColumnHeader(this);
            RowHeader = new RowHeader(this);
            PrintInfo = new PrintInfo();
            OperationMode = OperationMode.Normal;
            GrayAreaBackColor = SystemColors.ControlDark;
            ZoomFactor = 1f;
            HorizontalGridLine = VerticalGridLine = new GridLine(GridLineType.Flat, Color.FromArgb(208, 215, 229));
            Skin = null;
            activeRow = activeColumn = 0;
            Changed();
        }

        public FpSpread FpSpread { get; internal set; }
        public string SheetName { get; set; }
        public OperationMode OperationMode { get; set; }
        public Color GrayAreaBackColor { get; set; }
        GridLine hGrid, vGrid;
        public GridLine HorizontalGridLine { get { return hGrid; } set { hGrid = value; Changed(); } }
        public GridLine VerticalGridLine { get { return vGrid; } set { vGrid = value; Changed(); } }
        public float ZoomFactor { get; set; }
        public PrintInfo PrintInfo { get; set; }
        public NamedStyle DefaultStyle { get; set; }
        public NamedStyleCollection NamedStyles { get; private set; }
        public AlternatingRows AlternatingRows { get; private set; }
        public SheetModels Models { get; private set; }
        public ColumnHeader ColumnHeader { get; private set; }
        public RowHeader RowHeader { get; private set; }
        public Cells Cells { get { return new Cells(this, Area.Cells); } }
        public Rows Rows { get { return new Rows(this, Area.Cells); } }
        public Columns Columns { get { return new Columns(this, Area.Cells); } }
        internal SpreadSkin Skin { get; set; }

        public event SheetViewEventHandler CellChanged;

        internal ISheetDataModel DataModel
        {
            get { return data; }
            set { data.Changed -= Data_Changed; data = value ?? new DefaultSheetDataModel(0, 0); data.Changed += Data_Changed; formulaValues.Clear(); Recalculate(true); Changed(); }
        }

        public int RowCount
        {
            get { return data.RowCount; }
            set { data.RowCount = value; if (activeRow >= value) activeRow = Math.Max(0, value - 1); Recalculate(true); Changed(); }
        }

        public int ColumnCount
        {
            get { return data.ColumnCount; }
            set { data.ColumnCount = value; if (activeColumn >= value) activeColumn = Math.Max(0, value - 1); Recalculate(true); Changed(); }
        }

        /// <summary>A DataTable, DataView or DataSet whose first table the sheet shows: one column per table column, labelled with its name.</summary>
        public object DataSource
        {
            get { var m = data as DefaultSheetDataModel; return m == null ? null : m.DataSource; }
            set
            {
                var m = new DefaultSheetDataModel();
                int columnCount = ColumnCount;
                m.DataSource = value;
                var old = data as DefaultSheetDataModel;
                if (old != null) m.changed = old.changed;
                m.Owner = this;
                m.AllowAddNew = DataAllowAddNew;
                if (!AutoGenerateColumns && m.BoundView != null) { m.ColumnCount = columnCount; m.UnbindAll(); }
                columns.Clear(); cells.Clear(); formulaValues.Clear();
                data = m;
                activeRow = activeColumn = 0;
                Recalculate(true);
                Changed();
            }
        }

        #region values

        public object GetValue(int row, int column)
        {
            if (row < 0 || column < 0 || row >= RowCount || column >= ColumnCount) return null;
            return data.GetValue(row, column);
        }

        /// <summary>Stores the value as given (its type kept), recalculates, then raises CellChanged.</summary>
        public void SetValue(int row, int column, object value)
        {
            SetValue(row, column, value, true);
        }

        internal void SetValue(int row, int column, object value, bool raise)
        {
            if (row < 0 || column < 0 || row >= RowCount || column >= ColumnCount) return;
            data.SetValue(row, column, value);
            var changed = Recalculate(false);
            RecalculateWorkbook();
            Changed();
            if (!raise) return;
            OnCellChanged(row, column);
            OnCellsChanged(changed);
        }

        public void SetTag(int row, int column, object tag) { CellInfo(row, column, true).Tag = tag; }

        public string GetText(int row, int column) { string t; return TryFormat(row, column, out t) ? t : GetCellType(row, column).Format(GetValue(row, column)); }

        public void SetText(int row, int column, string text) { SetValue(row, column, GetCellType(row, column).Parse(text)); }

        /// <summary>The shown text of a block, cells joined by tabs, each row ended by a new line; -1 means to the last row or column.</summary>
        public string GetClip(int row, int column, int rowCount, int columnCount)
        {
            int r2 = rowCount < 0 ? RowCount : Math.Min(RowCount, row + rowCount);
            int c2 = columnCount < 0 ? ColumnCount : Math.Min(ColumnCount, column + columnCount);
            var sb = new StringBuilder();
            for (int r = row; r < r2; r++)
            {
                for (int c = column; c < c2; c++)
                {
                    if (c > column) sb.Append('\t');
                    sb.Append(GetText(r, c));
                }
                sb.Append('\n');
            }
            return sb.ToString();
        }

        protected virtual void OnCellChanged(int row, int column)
        {
            var h = CellChanged;
            if (h != null) h(this, new SheetViewEventArgs(this, row, column, 1, 1));
        }

        /// <summary>Raises CellChanged for each cell of a list that Recalculate gave.</summary>
        void OnCellsChanged(List<long> changed)
        {
            foreach (var k in changed) OnCellChanged((int)(k >> 20), (int)(k & 0xFFFFF));
        }

        #endregion

        #region active cell

        public Row ActiveRow { get { return new Row(this, Area.Cells, activeRow, activeRow); } }
        public Cell ActiveCell { get { return new Cell(this, Area.Cells, activeRow, activeColumn, activeRow, activeColumn); } }
        public int ActiveRowIndex { get { return activeRow; } set { SetActiveCell(value, activeColumn); } }
        public int ActiveColumnIndex { get { return activeColumn; } set { SetActiveCell(activeRow, value); } }

        public void SetActiveCell(int row, int column)
        {
            if (FpSpread != null) FpSpread.StopCellEditing();
            activeRow = Math.Max(0, Math.Min(row, RowCount - 1));
            activeColumn = Math.Max(0, Math.Min(column, ColumnCount - 1));
            Changed();
            ActiveCellMoved();
        }

        #endregion

        #region formulas

        object ICellSource.GetCellValue(int row, int column)
        {
            if (row < 0 || column < 0 || row >= RowCount || column >= ColumnCount) return null;
            if (evaluating != null && FormulaAt(row, column) != null) return EvaluateCell(row, column);
            return data.GetValue(row, column);
        }

        Dictionary<long, object> evaluating;
        HashSet<long> inProgress;

        internal Formula FormulaAt(int row, int column)
        {
            var ci = CellInfo(row, column, false);
            if (ci != null && ci.Formula != null) return ci.Formula;
            Info col;
            return columns.TryGetValue(column, out col) ? col.Formula : null;
        }

        bool HasCellFormula(int row, int column)
        {
            var ci = CellInfo(row, column, false);
            return ci != null && ci.Formula != null;
        }

        object EvaluateCell(int row, int column)
        {
            long k = Key(row, column);
            object v;
            if (evaluating.TryGetValue(k, out v)) return v;
            if (!inProgress.Add(k)) return null;   // a circular reference counts as empty
            var ci = CellInfo(row, column, false);
            v = ci != null && ci.Formula != null ? ci.Formula.Evaluate(this, 0, 0) : columns[column].Formula.Evaluate(this, row, 0);
            inProgress.Remove(k);
            evaluating[k] = v;
            return v;
        }

        /// <summary>Works out every formula cell and stores the results; returns the cells whose result changed.</summary>
        internal List<long> Recalculate(bool all)
        {
            var changed = new List<long>();
            if (recalcSuspended > 0) return changed;
            evaluating = new Dictionary<long, object>(); inProgress = new HashSet<long>();
            try
            {
                var targets = new List<long>();
                foreach (var kv in cells)
                    if (kv.Value.Formula != null) targets.Add(kv.Key);
                foreach (var kv in columns)
                    if (kv.Key >= 0 && kv.Value.Formula != null && kv.Key < ColumnCount)
                        for (int r = 0; r < RowCount; r++) if (!HasCellFormula(r, kv.Key)) targets.Add(Key(r, kv.Key));
                foreach (var k in targets)
                {
                    int r = (int)(k >> 20), c = (int)(k & 0xFFFFF);
                    if (r >= RowCount || c >= ColumnCount) continue;
                    var v = EvaluateCell(r, c);
                    var old = data.GetValue(r, c);
                    if (!object.Equals(old, v)) { data.SetValue(r, c, v); changed.Add(k); }
                }
            }
            finally { evaluating = null; inProgress = null; }
            return changed;
        }

        /// <summary>Sets a cell's (or with column -1 a column's) formula and raises CellChanged for the results it changes.</summary>
        internal void SetFormula(Info info, string text)
        {
            info.Formula = string.IsNullOrEmpty(text) ? null : Formula.Parse(text);
            var changed = Recalculate(false);
            RecalculateWorkbook();
            Changed();
            OnCellsChanged(changed);
        }

        #endregion

        #region styles and sizes

        internal static long Key(int row, int column) { return ((long)row << 20) | (uint)column; }

        internal Info CellInfo(int row, int column, bool create) { return Get(cells, Key(row, column), create); }
        internal Info HeaderInfo(int row, int column, bool create) { return Get(headerCells, Key(row, column), create); }
        internal Info AreaInfo(Area area, int row, int column, bool create)
        {
            return Get(area == Area.Cells ? cells : area == Area.ColumnHeader ? headerCells : rowHeaderCells, Key(row, column), create);
        }
        internal Info RowInfo(Area area, int row, bool create) { return Get(area == Area.ColumnHeader ? headerRows : rows, row, create); }
        internal Info ColumnInfo(int column, bool create) { return Get(columns, column, create); }

        static Info Get<K>(Dictionary<K, Info> d, K key, bool create)
        {
            Info i;
            if (!d.TryGetValue(key, out i) && create) d[key] = i = new Info();
            return i;
        }

        /// <summary>The style levels of a cell, nearest first: cell, its named style, row, row's named style, column, column's named style, all columns, the sheet's default.</summary>
        IEnumerable<StyleBag> Levels(int row, int column)
        {
            var ci = CellInfo(row, column, false);
            if (ci != null) { yield return ci.Style; var n = NamedStyles[ci.Style.StyleName]; if (n != null) yield return n.Bag; }
            var ri = RowInfo(Area.Cells, row, false);
            if (ri != null) { yield return ri.Style; var n = NamedStyles[ri.Style.StyleName]; if (n != null) yield return n.Bag; }
            var co = ColumnInfo(column, false);
            if (co != null) { yield return co.Style; var n = NamedStyles[co.Style.StyleName]; if (n != null) yield return n.Bag; }
            var all = ColumnInfo(-1, false);
            if (all != null) yield return all.Style;
            var dr = RowInfo(Area.Cells, -1, false);
            if (dr != null) yield return dr.Style;
            yield return DefaultStyle.Bag;
        }

        internal T Style<T>(int row, int column, Func<StyleBag, T> pick, T fallback) where T : class
        {
            foreach (var b in Levels(row, column)) { var v = pick(b); if (v != null) return v; }
            return fallback;
        }

        internal T? StyleValue<T>(int row, int column, Func<StyleBag, T?> pick) where T : struct
        {
            foreach (var b in Levels(row, column)) { var v = pick(b); if (v.HasValue) return v; }
            return null;
        }

        static readonly BaseCellType general = new GeneralCellType();

        public BaseCellType GetCellType(int row, int column)
        {
            return Style(row, column, b => b.CellType, general);
        }

        /// <summary>True when the cell can't be edited: it is locked, or the sheet is read-only.</summary>
        public bool IsLocked(int row, int column)
        {
            return OperationMode == OperationMode.ReadOnly || (StyleValue(row, column, b => b.Locked) ?? false);
        }

        internal Appearance GetAppearance(int row, int column, Font font)
        {
            var a = new Appearance();
            var back = StyleValue(row, column, b => b.BackColor);
            var alt = AlternatingRows.ForRow(row);
            a.BackColor = back ?? (alt.BackColor.IsEmpty ? Color.White : alt.BackColor);
            a.ForeColor = StyleValue(row, column, b => b.ForeColor) ?? (alt.ForeColor.IsEmpty ? Color.Black : alt.ForeColor);
            a.Font = Style(row, column, b => b.Font, font);
            a.HorizontalAlignment = StyleValue(row, column, b => b.HorizontalAlignment) ?? CellHorizontalAlignment.General;
            a.VerticalAlignment = StyleValue(row, column, b => b.VerticalAlignment) ?? CellVerticalAlignment.Center;
            ApplyConditionalFormats(row, column, a);
            return a;
        }

        internal float RowHeight(Area area, int row)
        {
            var i = RowInfo(area, row, false);
            if (i != null && i.Size.HasValue) return i.Size.Value;
            var d = RowInfo(area, -1, false);
            return d != null && d.Size.HasValue ? d.Size.Value : area == Area.ColumnHeader ? DefaultHeaderHeight : DefaultRowHeight;
        }

        internal float ColumnWidth(int column)
        {
            var i = ColumnInfo(column, false);
            if (i != null && i.Size.HasValue) return i.Size.Value;
            var d = ColumnInfo(-1, false);
            return d != null && d.Size.HasValue ? d.Size.Value : DefaultColumnWidth;
        }

        internal bool RowVisible(int row) { var i = RowInfo(Area.Cells, row, false); return i == null || i.Visible; }
        internal bool ColumnVisible(int column) { var i = ColumnInfo(column, false); return i == null || i.Visible; }

        /// <summary>The label shown in a column header cell: its text, else the column's letters.</summary>
        internal string HeaderText(int row, int column)
        {
            var i = HeaderInfo(row, column, false);
            if (i != null && i.Text != null) return i.Text;
            var m = (data is IGroupSupport ? ((IGroupSupport)data).TargetModel : data) as DefaultSheetDataModel;
            string field = m == null || row != ColumnHeader.RowCount - 1 ? null : m.FieldName(column);
            if (field != null) return field;   // a bound column is labelled with its field's name
            return row == ColumnHeader.RowCount - 1 && ColumnHeader.AutoText != HeaderAutoText.Blank ? ColumnName(column) : "";
        }

        internal static string ColumnName(int column)
        {
            var s = "";
            for (int c = column + 1; c > 0; c = (c - 1) / 26) s = (char)('A' + (c - 1) % 26) + s;
            return s;
        }

        /// <summary>The width the column needs to show its header and every value in full.</summary>
        public float GetPreferredColumnWidth(int column) { return GetPreferredColumnWidth(column, false); }

        /// <summary>The width the column needs to show every value, and its header unless ignoreHeaders.</summary>
        public float GetPreferredColumnWidth(int column, bool ignoreHeaders)
        {
            var font = FpSpread != null ? FpSpread.Font : System.Windows.Forms.Control.DefaultFont;
            int w = ignoreHeaders ? 0 : System.Windows.Forms.TextRenderer.MeasureText(HeaderText(ColumnHeader.RowCount - 1, column), font).Width;
            for (int r = 0; r < RowCount; r++)
            {
                var text = GetText(r, column);
                if (text.Length > 0) w = Math.Max(w, System.Windows.Forms.TextRenderer.MeasureText(text, GetAppearance(r, column, font).Font).Width);
            }
            return w + 4;
        }

        #endregion

        /// <summary>Sorts the rows that hold no cell formula by a column's values, keeping formula rows where they are.</summary>
        public void SortRows(int column, bool ascending)
        {
            var m = data as DefaultSheetDataModel;
            if (m == null) return;
            if (m.BoundView != null)
            {
                if (m.Field(column) < 0) return;
                m.BoundView.Sort = "[" + m.FieldName(column) + "]" + (ascending ? " ASC" : " DESC");
                Recalculate(false); Changed();
                AutoFilterColumn(column, FilterOf(column));   // the rows a filter hides follow the sort
                return;
            }
            var movable = new List<int>();
            for (int r = 0; r < RowCount; r++)
            {
                bool fixedRow = false, any = false;
                for (int c = 0; c < ColumnCount; c++) { fixedRow |= HasCellFormula(r, c); any |= data.GetValue(r, c) != null; }
                if (!fixedRow && any) movable.Add(r);
            }
            var sorted = new List<int>(movable);
            sorted.Sort((a, b) =>
            {
                object x = data.GetValue(a, column), y = data.GetValue(b, column);
                int cmp = x == null ? (y == null ? 0 : -1) : y == null ? 1
                    : BaseCellType.IsNumeric(x) && BaseCellType.IsNumeric(y) ? CalcConvert.ToDouble(x).CompareTo(CalcConvert.ToDouble(y))
                    : x is IComparable && x.GetType() == y.GetType() ? ((IComparable)x).CompareTo(y)
                    : string.Compare(x.ToString(), y.ToString(), StringComparison.CurrentCulture);
                return ascending ? cmp : -cmp;
            });
            var order = new int[RowCount];
            for (int r = 0; r < RowCount; r++) order[r] = r;
            for (int i = 0; i < movable.Count; i++) order[movable[i]] = sorted[i];
            m.Reorder(order);
            Recalculate(false); Changed();
            AutoFilterColumn(column, FilterOf(column));
        }

        internal void Changed() { if (FpSpread != null) FpSpread.SheetChanged(this); }

        public void BeginInit() { recalcSuspended++; }

        public void EndInit() { if (recalcSuspended > 0) recalcSuspended--; Recalculate(true); }
    }

    /// <summary>The sheets of a grid.</summary>
    public partial class SheetViewCollection : System.Collections.ObjectModel.Collection<SheetView>
    {
        readonly FpSpread owner;
        internal SheetViewCollection(FpSpread owner) { this.owner = owner; }

        public void AddRange(SheetView[] sheets) { foreach (var s in sheets) Add(s); }

        protected override void InsertItem(int index, SheetView item)
        {
            item.FpSpread = owner;
            base.InsertItem(index, item);
            owner.SheetChanged(item);
        }

        protected override void SetItem(int index, SheetView item)
        {
            item.FpSpread = owner;
            base.SetItem(index, item);
            owner.SheetChanged(item);
        }
    }
}
