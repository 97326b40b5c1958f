// Stand-in for an outside library (FarPoint.* grid) that can't be had: blocks of cells and selection settings.
namespace FarPoint.Win.Spread.Model
{
    /// <summary>A block of cells; Row -1 stands for whole columns, Column -1 for whole rows (both: the whole sheet).</summary>
    public partial class CellRange
    {
        public CellRange(int row, int column, int rowCount, int columnCount)
        {
            Row = row; Column = column; RowCount = rowCount; ColumnCount = columnCount;
        }
        public int Row { get; private set; }
        public int Column { get; private set; }
        public int RowCount { get; private set; }
        public int ColumnCount { get; private set; }

        public bool Contains(int row, int column)
        {
            return (Row == -1 || (row >= Row && row < Row + RowCount)) && (Column == -1 || (column >= Column && column < Column + ColumnCount));
        }
    }

    /// <summary>Range: one block (the default); MultiRange: several blocks (Ctrl+click adds one).</summary>
    public enum SelectionPolicy { Range = 0, MultiRange = 1 }
}
