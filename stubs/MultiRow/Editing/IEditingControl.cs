// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the editing control contract.
using System;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A control the grid puts over the current cell while it is edited (the cell's EditType).</summary>
    public partial interface IEditingControl
    {
        GcMultiRow GcMultiRow { get; set; }
        int RowIndex { get; set; }
        object FormattedValue { get; set; }
        float ZoomFactor { get; set; }
        Cursor EditingPanelCursor { get; }
        event EventHandler DirtyStateChanged;
        void ApplyCellStyleToEditingControl(CellStyle cellStyle);
        void PrepareEditingControlForEdit(bool selectAll);
        bool WantsInputKey(Keys keyData);
    }
}
