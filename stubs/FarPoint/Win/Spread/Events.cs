// Stand-in for an outside library (FarPoint.* grid) that can't be had: the grid's event arguments and handlers.
using System;
using System.Windows.Forms;

namespace FarPoint.Win.Spread
{
    public delegate void SheetViewEventHandler(object sender, SheetViewEventArgs e);
    public delegate void EditorNotifyEventHandler(object sender, EditorNotifyEventArgs e);
    public delegate void CellClickEventHandler(object sender, CellClickEventArgs e);

    /// <summary>A change to a block of cells of one sheet.</summary>
    public partial class SheetViewEventArgs : EventArgs
    {
        public SheetViewEventArgs(SheetView sheet, int row, int column, int rowCount, int columnCount)
        {
            Row = row; Column = column;
        }
        public int Row { get; private set; }
        public int Column { get; private set; }
    }

    /// <summary>Something happened in a cell's editor (a combo pick, a button press).</summary>
    public partial class EditorNotifyEventArgs : EventArgs
    {
        public EditorNotifyEventArgs(SpreadView view, System.Windows.Forms.Control editingControl, int row, int column)
        {
            EditingControl = editingControl; Row = row; Column = column;
        }
        public System.Windows.Forms.Control EditingControl { get; private set; }
        public int Row { get; private set; }
        public int Column { get; private set; }
    }

    /// <summary>A mouse click on a cell or a header cell.</summary>
    public partial class CellClickEventArgs : EventArgs
    {
        public CellClickEventArgs(SpreadView view, int row, int column, int x, int y, MouseButtons button, bool columnHeader, bool rowHeader)
        {
            Row = row; Column = column; ColumnHeader = columnHeader; RowHeader = rowHeader;
        }
        public int Row { get; private set; }
        public int Column { get; private set; }
        public bool ColumnHeader { get; private set; }
        public bool RowHeader { get; private set; }
        public bool Cancel { get; set; }
    }
}
