// Stand-in for an outside library (FarPoint.* grid) that can't be had: change events, column binding, the add-new row and grouping of a sheet's values (part 001).
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;

namespace FarPoint.Win.Spread.Model
{
    /// <summary>How formulas written in code address cells: A1 ("B3") or R1C1 ("R[-1]C").</summary>
    public enum ReferenceStyle { A1 = 0, R1C1 = 1 }

    public enum SheetDataModelEventType { CellsUpdated = 0, RowsAdded = 1, RowsRemoved = 2, ModelChanged = 3 }

    public delegate void SheetDataModelEventHandler(object sender, SheetDataModelEventArgs e);

    /// <summary>What changed in a data model: the kind of change and the first cell it touched.</summary>
    public partial class SheetDataModelEventArgs : EventArgs
    {
        public SheetDataModelEventArgs(SheetDataModelEventType type, int row, int column) { Type = type; Row = row; Column = column; }
        public SheetDataModelEventType Type { get; private set; }
        public int Row { get; private set; }
        public int Column { get; private set; }
    }

    public partial interface ISheetDataModel
    {
        /// <summary>Raised after values change or rows come and go.</summary>
        event SheetDataModelEventHandler Changed;
    }

    /// <summary>A model that shows another model's rows in groups.</summary>
    public partial interface IGroupSupport
    {
        ISheetDataModel TargetModel { get; }
    }

    public partial class DefaultSheetDataModel
    {
        internal SheetDataModelEventHandler changed;
        List<int> fields;                  // column -> index of the source column it shows, -1 for none; null: column i shows source column i
        internal SheetView Owner;          // told when the bound rows change outside the grid
        internal bool AllowAddNew;         // a bound model shows one more, empty row; a value typed there adds a source row

        public event SheetDataModelEventHandler Changed { add { changed += value; } remove { changed -= value; } }

        internal void OnChanged(SheetDataModelEventType type, int row, int column)
        {
            var h = changed;
            if (h != null) h(this, new SheetDataModelEventArgs(type, row, column));
        }

        /// <summary>The source column a column shows, or -1.</summary>
        internal int Field(int column)
        {
            if (view == null || column < 0 || column >= columnCount) return -1;
            if (fields == null) return column < view.Table.Columns.Count ? column : -1;
            return column < fields.Count ? fields[column] : -1;
        }

        List<int> Fields()
        {
            if (fields == null)
            {
                fields = new List<int>();
                for (int c = 0; c < columnCount; c++) fields.Add(view != null && c < view.Table.Columns.Count ? c : -1);
            }
            while (fields.Count < columnCount) fields.Add(-1);
            return fields;
        }

        internal void TrimFields() { if (fields != null && fields.Count > columnCount) fields.RemoveRange(columnCount, fields.Count - columnCount); }

        /// <summary>The name of the source column a column shows, or null.</summary>
        internal string FieldName(int column)
        {
            int f = Field(column);
            return f < 0 ? null : view.Table.Columns[f].ColumnName;
        }

        /// <summary>Shows the named source column in the column; a source column shows in one column only.</summary>
        internal void BindColumn(int column, string field)
        {
            if (view == null) return;
            int f = view.Table.Columns.IndexOf(field);
            if (column >= columnCount) columnCount = column + 1;
            var list = Fields();
            for (int c = 0; c < list.Count; c++) if (list[c] == f) list[c] = -1;
            list[column] = f;
        }

        internal void UnbindAll() { fields = new List<int>(); Fields(); }

        void View_ListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.ItemAdded) OnChanged(SheetDataModelEventType.RowsAdded, e.NewIndex, 0);
            else if (e.ListChangedType == ListChangedType.ItemDeleted) OnChanged(SheetDataModelEventType.RowsRemoved, e.NewIndex, 0);
            if (Owner != null) Owner.BoundRowsChanged();
        }

        internal void Watch(DataView old)
        {
            if (old != null) old.ListChanged -= View_ListChanged;
            if (view != null) view.ListChanged += View_ListChanged;
            fields = null;
        }

        /// <summary>Moves the kept values and the column binding right by count from column at.</summary>
        internal void InsertColumns(int at, int count)
        {
            if (view != null) { var list = Fields(); for (int i = 0; i < count; i++) list.Insert(Math.Min(at, list.Count), -1); }
            columnCount += count;
            Shift(k => Col(k) >= at ? Key(Row(k), Col(k) + count) : k);
        }

        internal void RemoveColumns(int at, int count)
        {
            if (view != null) { var list = Fields(); list.RemoveRange(at, Math.Min(count, Math.Max(0, list.Count - at))); }
            columnCount = Math.Max(0, columnCount - count);
            Shift(k => Col(k) < at ? k : Col(k) < at + count ? -1 : Key(Row(k), Col(k) - count));
        }

        internal void InsertRows(int at, int count)
        {
            if (view == null) rowCount += count;
            Shift(k => Row(k) >= at ? Key(Row(k) + count, Col(k)) : k);
        }

        static int Row(long k) { return (int)(k >> 20); }
        static int Col(long k) { return (int)(k & 0xFFFFF); }

        void Shift(Func<long, long> move)
        {
            var copy = new Dictionary<long, object>(values);
            values.Clear();
            foreach (var kv in copy) { long k = move(kv.Key); if (k >= 0) values[k] = kv.Value; }
        }
    }

    /// <summary>
    /// Shows another model's rows grouped by a column: the rows sorted by that column's value, each run of equal
    /// values under a header row that names the value and counts its rows.
    /// </summary>
    public partial class GroupDataModel : ISheetDataModel, IGroupSupport
    {
        readonly ISheetDataModel target;
        SortInfo[] sort;
        List<int> map;                     // row -> target row, or -1 - k for the k-th header
        List<string> headers;
        int groupedRows = -1;

        public GroupDataModel(ISheetDataModel target)
        {
            this.target = target;
            target.Changed += (s, e) => { var h = Changed; if (h != null) h(this, e); };
        }

        public ISheetDataModel TargetModel { get { return target; } }

        public event SheetDataModelEventHandler Changed;

        /// <summary>Groups the rows by the first SortInfo's column, ascending or descending.</summary>
        public void Group(SortInfo[] sortInfo)
        {
            sort = sortInfo;
            Regroup();
            var h = Changed; if (h != null) h(this, new SheetDataModelEventArgs(SheetDataModelEventType.ModelChanged, 0, 0));
        }

        void Regroup()
        {
            map = new List<int>(); headers = new List<string>();
            groupedRows = target.RowCount;
            var rows = new List<int>();
            for (int r = 0; r < target.RowCount; r++) rows.Add(r);
            if (sort == null || sort.Length == 0) { map = rows; return; }
            int c = sort[0].Index;
            var keys = new object[target.RowCount];
            foreach (int r in rows) keys[r] = target.GetValue(r, c);
            var ordered = rows.ToArray();
            var comparer = new ValueComparer(sort[0].Ascending);
            Array.Sort(ordered, (a, b) => { int d = comparer.Compare(keys[a], keys[b]); return d != 0 ? d : a.CompareTo(b); });
            for (int i = 0; i < ordered.Length; )
            {
                int j = i;
                while (j < ordered.Length && Equals(keys[ordered[j]], keys[ordered[i]])) j++;
                var key = keys[ordered[i]];
                headers.Add((key == null ? "(none)" : Convert.ToString(key, CultureInfo.CurrentCulture)) + " (" + (j - i) + (j - i == 1 ? " item)" : " items)"));
                map.Add(-headers.Count);
                for (int k = i; k < j; k++) map.Add(ordered[k]);
                i = j;
            }
        }

        List<int> Map { get { if (map == null || groupedRows != target.RowCount) Regroup(); return map; } }

        internal string HeaderText(int row) { return IsGroupHeader(row) ? headers[-Map[row] - 1] : null; }

        /// <summary>True for a group header row.</summary>
        public bool IsGroupHeader(int row) { return row >= 0 && row < Map.Count && Map[row] < 0; }

        public int RowCount { get { return Map.Count; } set { } }
        public int ColumnCount { get { return target.ColumnCount; } set { target.ColumnCount = value; } }

        /// <summary>A header row holds its text in the grouped column; other rows show their target row.</summary>
        public object GetValue(int row, int column)
        {
            if (row < 0 || row >= Map.Count) return null;
            int t = Map[row];
            if (t < 0) return sort != null && column == sort[0].Index ? headers[-t - 1] : null;
            return target.GetValue(t, column);
        }

        public void SetValue(int row, int column, object value)
        {
            if (row < 0 || row >= Map.Count || Map[row] < 0) return;
            target.SetValue(Map[row], column, value);
        }

        sealed class ValueComparer : IComparer
        {
            readonly bool ascending;
            public ValueComparer(bool ascending) { this.ascending = ascending; }
            public int Compare(object x, object y)
            {
                int cmp = x == null ? (y == null ? 0 : -1) : y == null ? 1
                    : x.GetType() == y.GetType() && x is IComparable ? ((IComparable)x).CompareTo(y)
                    : string.Compare(x.ToString(), y.ToString(), StringComparison.CurrentCulture);
                return ascending ? cmp : -cmp;
            }
        }
    }
}
