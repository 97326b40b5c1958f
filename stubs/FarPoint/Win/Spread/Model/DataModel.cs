// Stand-in for an outside library (FarPoint.* grid) that can't be had: the values of a sheet.
using System;
using System.Collections.Generic;
using System.Data;

namespace FarPoint.Win.Spread.Model
{
    /// <summary>The cell values of a sheet and its size.</summary>
    public partial interface ISheetDataModel
    {
        int RowCount { get; set; }
        int ColumnCount { get; set; }
        object GetValue(int row, int column);
        void SetValue(int row, int column, object value);
    }

    /// <summary>
    /// Values kept by cell; with a DataSource (DataTable or DataView) the rows and columns are the source's, values are
    /// read from and written to it, and rows past the source's end are kept here.
    /// </summary>
    public partial class DefaultSheetDataModel : ISheetDataModel
    {
        readonly Dictionary<long, object> values = new Dictionary<long, object>();
        int rowCount, columnCount;
        DataView view;

        public DefaultSheetDataModel() : this(0, 0) { }

        public DefaultSheetDataModel(int rowCount, int columnCount)
        {
            this.rowCount = rowCount; this.columnCount = columnCount;
        }

        public int RowCount
        {
            get { return view != null ? view.Count + (AllowAddNew ? 1 : 0) : rowCount; }
            set { rowCount = Math.Max(0, value); }
        }

        public int ColumnCount
        {
            get { return columnCount; }
            set { columnCount = Math.Max(0, value); TrimFields(); }
        }

        /// <summary>A DataTable or DataView whose rows and columns the model shows.</summary>
        public object DataSource
        {
            get { return view == null ? null : (object)view; }
            set
            {
                var old = view;
                view = value as DataView ?? (value is DataTable ? ((DataTable)value).DefaultView : null);
                if (value is DataSet && ((DataSet)value).Tables.Count > 0) view = ((DataSet)value).Tables[0].DefaultView;
                Watch(old);
                values.Clear();
                if (view != null) { rowCount = view.Count; columnCount = view.Table.Columns.Count; }
            }
        }

        internal DataView BoundView { get { return view; } }

        static long Key(int row, int column) { return ((long)row << 20) | (uint)column; }

        public object GetValue(int row, int column)
        {
            int f = Field(column);
            if (f >= 0 && row < view.Count) { var bound = view[row][f]; return bound is DBNull ? null : bound; }
            object v;
            return values.TryGetValue(Key(row, column), out v) ? v : null;
        }

        public void SetValue(int row, int column, object value)
        {
            int f = Field(column);
            if (f >= 0 && row < view.Count)
                view[row][f] = value ?? DBNull.Value;
            else if (f >= 0 && row == view.Count && AllowAddNew)
            {
                if (value == null) return;
                var added = view.AddNew();   // the add-new row becomes a source row
                added[f] = value;
                added.EndEdit();
            }
            else if (value == null) values.Remove(Key(row, column));
            else values[Key(row, column)] = value;
            OnChanged(SheetDataModelEventType.CellsUpdated, row, column);
        }

        /// <summary>Puts the rows in the given order (entry i: the old index of new row i); bound rows keep their source order.</summary>
        internal void Reorder(int[] order)
        {
            var copy = new Dictionary<long, object>();
            for (int i = 0; i < order.Length; i++)
                for (int c = 0; c < columnCount; c++)
                {
                    object v;
                    if (values.TryGetValue(Key(order[i], c), out v)) copy[Key(i, c)] = v;
                }
            foreach (var k in new List<long>(values.Keys)) if ((int)(k >> 20) < order.Length) values.Remove(k);
            foreach (var kv in copy) values[kv.Key] = kv.Value;
        }
    }

    /// <summary>Merged blocks of cells: each starts at (row, column) and covers rowCount by columnCount cells.</summary>
    public partial class SheetSpanModel
    {
        readonly List<int[]> spans = new List<int[]>();

        public void Add(int row, int column, int rowCount, int columnCount)
        {
            spans.RemoveAll(s => s[0] == row && s[1] == column);
            spans.Add(new[] { row, column, rowCount, columnCount });
        }

        /// <summary>The block holding the cell as {row, column, rowCount, columnCount}, or null.</summary>
        public int[] Find(int row, int column)
        {
            foreach (var s in spans)
                if (row >= s[0] && row < s[0] + s[2] && column >= s[1] && column < s[1] + s[3]) return s;
            return null;
        }
    }

    /// <summary>The models behind a sheet.</summary>
    public partial class SheetModels
    {
        readonly SheetView sheet;
        internal SheetModels(SheetView sheet)
        {
            this.sheet = sheet;
            Span = new SheetSpanModel();
            ColumnHeaderSpan = new SheetSpanModel();
        }

        /// <summary>The cell values; setting it swaps them in and leaves the sheet's styles, sizes and spans as they were.</summary>
        public ISheetDataModel Data
        {
            get { return sheet.DataModel; }
            set { sheet.DataModel = value; }
        }

        public SheetSpanModel Span { get; private set; }
        public SheetSpanModel ColumnHeaderSpan { get; private set; }
    }
}
