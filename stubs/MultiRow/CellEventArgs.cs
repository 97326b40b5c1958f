// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the arguments of cell events.
using System;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>Which cell an event is about: its row's index (-1 outside the rows) and its Name.</summary>
    public partial class CellEventArgs : EventArgs
    {
        public CellEventArgs(int rowIndex, string cellName)
        {
            RowIndex = rowIndex;
            CellName = cellName;
        }

        public int RowIndex { get; private set; }
        public string CellName { get; private set; }
    }
}
