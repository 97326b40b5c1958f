/*
 * Provides a ProgressBarCell edited in place through IEditingCell, with no separate editing
 * control. The value being edited lives in _editingValue, clamped to Minimum..Maximum, and keys,
 * clicks and drags change it. While the current cell is in edit mode, OnCellFormatting shows that
 * value instead of the stored one, so the bar redraws as it changes. InitializeEditingControl
 * seeds the value and subscribes to the grid's MouseCaptureChanged, which ends a drag, and
 * TerminateEditingControl unsubscribes.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;


namespace Demo.Cells
{
    public class EditedProgressBarCell : ProgressBarCell, IEditingCell
    {
        int _editingValue;
        bool _beginMouseDraging;

        public EditedProgressBarCell()
        {
            this.ReadOnly = false;
        }


        public override Type EditType
        {
            get
            {
                // A null edit type means editing happens inside the cell itself rather than in a
                // hosted control.
                return null;
            }
        }

        public object EditingCellFormattedValue
        {
            get
            {
                return _editingValue;
            }
            set
            {
                // Expects a boxed int. With a range of 0..100, 130 becomes 100 and -5 becomes 0.
                if ((int)value < Minimum) value = Minimum;
                else if ((int)value > Maximum) value = Maximum;
                // The event is raised and the cell repainted only on a real change, so mouse moves
                // that land on the same value do nothing.
                if (_editingValue != (int)value)
                {
                    _editingValue = (int)value;
                    this.OnEditingCellValueChanged(EventArgs.Empty);
                    Invalidate();
                }
            }
        }

        public event EventHandler EditingCellValueChanged;

        protected virtual void OnEditingCellValueChanged(EventArgs e)
        {
            if (EditingCellValueChanged != null)
                EditingCellValueChanged(this, e);
        }

        protected override void OnCellFormatting(CellFormattingEventArgs e)
        {
            if (this.GcMultiRow == null)
                return;

            // The check limits the live value to the cell being edited; other rows built from the
            // same template keep showing their stored values.
            if (this.GcMultiRow.IsCurrentCellInEditMode &&
                this.GcMultiRow.CurrentCell.RowIndex == e.RowIndex &&
                this.GcMultiRow.CurrentCell.CellIndex == e.CellIndex)
            {
                e.Value = this.EditingCellFormattedValue;
            }

            base.OnCellFormatting(e);
        }

        public bool WantsInputKey(Keys keyData)
        {
            // These keys go to the cell instead of the grid; without this, Left and Right would
            // move to a neighbouring cell.
            switch (keyData)
            {
                case Keys.Add:
                case Keys.Subtract:
                case Keys.Right:
                case Keys.Left:
                    return true;
            }
            return false;
        }

        protected override void OnKeyDown(CellKeyEventArgs e)
        {

            {
                // Each press steps the value by one unit, and the setter's clamp holds it at
                // Minimum or Maximum.
                if (this.GcMultiRow.CurrentCell.RowIndex == e.RowIndex &&
                    this.GcMultiRow.CurrentCell.CellIndex == e.CellIndex &&
                    this.GcMultiRow.IsCurrentCellInEditMode)
                {
                    if (e.KeyData == Keys.Add || e.KeyData == Keys.Right)
                    {
                        this.EditingCellFormattedValue = _editingValue + 1;
                    }
                    else if (e.KeyData == Keys.Subtract || e.KeyData == Keys.Left)
                    {
                        this.EditingCellFormattedValue = _editingValue - 1;
                    }

                    base.OnKeyDown(e);
                }
            }
        }

        protected override void OnMouseDown(CellMouseEventArgs e)
        {
            // A left click on the current cell starts editing and jumps the value to the pointer
            // position.
            if (e.Button == MouseButtons.Left &&this.GcMultiRow.CurrentCell.RowIndex == e.RowIndex &&
                this.GcMultiRow.CurrentCell.CellIndex == e.CellIndex)
            {
                // The value is set and the drag begun only if the grid actually entered edit mode.
                bool success = this.GcMultiRow.BeginEdit(false);
                if (success)
                {
                    this.EditingCellFormattedValue = this.GetValueFromPoint(e.Location);
                    this._beginMouseDraging = true;
                }
            }

            base.OnMouseDown(e);
        }

        protected override void OnMouseMove(CellMouseEventArgs e)
        {
            // While the flag is set, each move tracks the pointer; mouse up or loss of capture
            // clears the flag.
            if (_beginMouseDraging)
                this.EditingCellFormattedValue = this.GetValueFromPoint(e.Location);

            base.OnMouseMove(e);
        }

        protected override void OnMouseUp(CellMouseEventArgs e)
        {
            this._beginMouseDraging = false;
            base.OnMouseUp(e);
        }

        public override object Clone()
        {
            EditedProgressBarCell cell = base.Clone() as EditedProgressBarCell;
            return cell;
        }

        protected override void OnEnter(CellEventArgs e)
        {
            base.OnEnter(e);
        }

        private void GcMultiRow_MouseCaptureChanged(object sender, EventArgs e)
        {
            // If mouse capture is lost mid-drag, no mouse-up may arrive, so clearing the flag here
            // stops later moves from changing the value.
            this._beginMouseDraging = false;
        }

        protected override void InitializeEditingControl(int rowIndex, object formattedValue, CellStyle style)
        {
            base.InitializeEditingControl(rowIndex, formattedValue, style);
            // Seeds the editing value from the cell's formatted value, and the setter clamps it.
            this.EditingCellFormattedValue = formattedValue;
            this.GcMultiRow.MouseCaptureChanged += new EventHandler(GcMultiRow_MouseCaptureChanged);
        }

        protected override void TerminateEditingControl(int rowIndex)
        {
            base.TerminateEditingControl(rowIndex);
            // Removing with a new delegate works because delegates compare equal by target and
            // method, which pairs it with the subscription made when editing began.
            this.GcMultiRow.MouseCaptureChanged -= new EventHandler(GcMultiRow_MouseCaptureChanged);
        }

        int GetValueFromPoint(Point point)
        {
            // The value is proportional to X across the cell width. With a range of 0..100 and
            // width 153, X = 76 gives 49.67, which the int cast truncates to 49. Points past
            // either edge are clamped by the setter.
            double result = (this.Maximum - this.Minimum) * ((double)point.X / this.Width) + this.Minimum;
            return (int)result;
        }

        #region IEditingCell Members

        public void PrepareEditingCellForEdit(bool selectAll)
        {
            
        }

        #endregion
    }
}
