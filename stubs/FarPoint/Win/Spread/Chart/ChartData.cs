// Stand-in for an outside library (FarPoint.* grid) that can't be had: cell ranges as chart data.
using System;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread.Chart
{
    /// <summary>A block of cells on a given sheet.</summary>
    public partial class SheetCellRange : CellRange
    {
        public SheetCellRange(SheetView sheetView, int row, int column, int rowCount, int columnCount)
            : base(row, column, rowCount, columnCount)
        {
            SheetView = sheetView;
        }
        public SheetView SheetView { get; private set; }
    }

    public partial class ChartDataSetting
    {
    }

    public delegate void SegmentDataChangedEventHandler(object sender, SegmentDataChangedEventArgs e);

    public partial class SegmentDataChangedEventArgs : EventArgs
    {
    }

    /// <summary>A series of values a chart reads.</summary>
    public partial interface ISegmentData
    {
        object GetValue(int index);
        event SegmentDataChangedEventHandler DataChanged;
    }

    /// <summary>The values of a block of cells, in row order: each read gives the cell's live value; a change of a cell raises DataChanged.</summary>
    public partial class CellRangeSegmentData : SheetCellRange, ISegmentData
    {
        public CellRangeSegmentData(SheetView sheetView, int row, int column, int rowCount, int columnCount, ChartDataSetting setting)
            : base(sheetView, row, column, rowCount, columnCount)
        {
            if (sheetView != null) sheetView.CellChanged += Sheet_CellChanged;
        }

        /// <summary>The value of the index-th cell: a number, or null when empty or not a number.</summary>
        public object GetValue(int index)
        {
            if (SheetView == null || ColumnCount <= 0 || index < 0 || index >= RowCount * ColumnCount) return null;
            var v = SheetView.GetValue(Row + index / ColumnCount, Column + index % ColumnCount);
            return v != null && CellType.BaseCellType.IsNumeric(v) ? (object)Convert.ToDouble(v) : null;
        }

        public event SegmentDataChangedEventHandler DataChanged;

        void Sheet_CellChanged(object sender, SheetViewEventArgs e)
        {
            if (Contains(e.Row, e.Column) && DataChanged != null) DataChanged(this, new SegmentDataChangedEventArgs());
        }
    }

    public enum EmptyValueStyle { Gaps = 0, Zero = 1, Connect = 2 }
}
