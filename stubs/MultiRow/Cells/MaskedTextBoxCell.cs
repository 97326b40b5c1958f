// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the masked text box cell.
using System;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A text cell edited in a masked text box: Mask in MaskedTextBox syntax ("0" a required digit).</summary>
    public partial class MaskedTextBoxCell : Cell
    {
        public string Mask { get; set; }

        public override Type EditType { get { return typeof(MaskedTextBoxEditingControl); } }

        protected internal override void InitializeEditingControl(int rowIndex, object formattedValue, CellStyle style)
        {
            var control = GcMultiRow == null ? null : GcMultiRow.EditingControl as MaskedTextBoxEditingControl;
            if (control != null) control.Mask = Mask ?? "";
            base.InitializeEditingControl(rowIndex, formattedValue, style);
        }
    }
}
