// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the text box editor.
using System;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>The text box over a cell being edited; its Text is the edited value.</summary>
    public partial class TextBoxEditingControl : TextBox, IEditingControl
    {
        public TextBoxEditingControl()
        {
            BorderStyle = BorderStyle.None;
        }

        public GcMultiRow GcMultiRow { get; set; }
        public int RowIndex { get; set; }
        public float ZoomFactor { get; set; }
        public Cursor EditingPanelCursor { get { return Cursors.IBeam; } }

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
            ImeMode = cellStyle.ImeMode;
            Multiline = cellStyle.Multiline == MultiRowTriState.True;
            switch (cellStyle.TextAlign)
            {
                case MultiRowContentAlignment.TopRight: case MultiRowContentAlignment.MiddleRight: case MultiRowContentAlignment.BottomRight:
                    TextAlign = HorizontalAlignment.Right; break;
                case MultiRowContentAlignment.TopCenter: case MultiRowContentAlignment.MiddleCenter: case MultiRowContentAlignment.BottomCenter:
                    TextAlign = HorizontalAlignment.Center; break;
                default: TextAlign = HorizontalAlignment.Left; break;
            }
        }

        public void PrepareEditingControlForEdit(bool selectAll)
        {
            if (selectAll) SelectAll();
            else SelectionStart = TextLength;
        }

        /// <summary>Keys the text box handles itself; Enter, Escape and Tab go to the grid.</summary>
        public bool WantsInputKey(Keys keyData)
        {
            Keys key = keyData & Keys.KeyCode;
            return key != Keys.Enter && key != Keys.Escape && key != Keys.Tab;
        }
    }
}
