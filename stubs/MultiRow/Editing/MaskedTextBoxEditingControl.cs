// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the masked text box editor.
using System;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>The masked text box over a MaskedTextBoxCell being edited; characters the mask refuses are not taken.</summary>
    public partial class MaskedTextBoxEditingControl : MaskedTextBox, IEditingControl
    {
        public MaskedTextBoxEditingControl()
        {
            BorderStyle = BorderStyle.None;
            TextMaskFormat = MaskFormat.ExcludePromptAndLiterals;
        }

        public GcMultiRow GcMultiRow { get; set; }
        public int RowIndex { get; set; }
        public float ZoomFactor { get; set; }
        public Cursor EditingPanelCursor { get { return Cursors.IBeam; } }

        /// <summary>The characters typed, without the prompt.</summary>
        public object FormattedValue
        {
            get { return Text; }
            set { Text = value == null ? "" : Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture); }
        }

        public event EventHandler DirtyStateChanged;

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (DirtyStateChanged != null) DirtyStateChanged(this, EventArgs.Empty);
        }

        public void ApplyCellStyleToEditingControl(CellStyle cellStyle)
        {
            if (cellStyle == null) return;
            if (cellStyle.Font != null) Font = cellStyle.Font;
            if (!cellStyle.BackColor.IsEmpty) BackColor = cellStyle.BackColor;
            if (!cellStyle.ForeColor.IsEmpty) ForeColor = cellStyle.ForeColor;
        }

        public void PrepareEditingControlForEdit(bool selectAll)
        {
            if (selectAll) SelectAll();
            else SelectionStart = MaskedTextProvider.LastAssignedPosition + 1;
        }

        public bool WantsInputKey(Keys keyData)
        {
            Keys key = keyData & Keys.KeyCode;
            return key != Keys.Enter && key != Keys.Escape && key != Keys.Tab;
        }
    }
}
