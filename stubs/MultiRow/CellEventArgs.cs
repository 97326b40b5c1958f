// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the arguments of cell events.
using System;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>Which cell an event is about: its row's index (-1 outside the rows), its index in its section and its Name.</summary>
    public partial class CellEventArgs : EventArgs
    {
        public CellEventArgs(int rowIndex, int cellIndex, string cellName)
        {
            RowIndex = rowIndex;
            CellIndex = cellIndex;
            CellName = cellName;
        }

        public int RowIndex { get; private set; }
        public int CellIndex { get; private set; }
        public string CellName { get; private set; }
    }
}
