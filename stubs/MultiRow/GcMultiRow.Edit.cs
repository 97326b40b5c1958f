// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: current cell, selection and editing.
using System;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class GcMultiRow
    {
        private Cell _current;
        private Cell _anchor;
        private Cell _editingCell;
        private Control _editingControl;

        /// <summary>The cell with the focus frame; moving it commits a running edit.</summary>
        public Cell CurrentCell
        {
            get { return _current; }
            set
            {
                if (value == _current) return;
                if (!EndEdit()) return;
                _current = value;
                Invalidate();
            }
        }

        /// <summary>The control over the cell being edited, or null.</summary>
        public Control EditingControl { get { return _editingControl; } }

        private static bool CanEdit(Cell cell)
        {
            return cell != null && cell.EditType != null && !cell.ReadOnly && cell.Selectable
                && cell.Section != null && cell.Section.Selectable && !cell.Section.ReadOnly;
        }

        /// <summary>Puts the cell's editing control over the current cell, filled with its value.</summary>
        public bool BeginEdit(bool selectAll)
        {
            if (_editingControl != null) return true;
            Cell cell = _current;
            if (!CanEdit(cell)) return false;
            var control = (Control)Activator.CreateInstance(cell.EditType);
            var editor = (IEditingControl)control;
            editor.GcMultiRow = this;
            editor.RowIndex = cell.RowIndex;
            _editingControl = control;
            _editingCell = cell;
            control.Bounds = System.Drawing.Rectangle.Inflate(GetCellDisplayRectangle(cell), -2, -2);
            Controls.Add(control);
            cell.InitializeEditingControl(cell.RowIndex, cell.FormattedValue, cell.EffectiveStyle);
            editor.PrepareEditingControlForEdit(selectAll);
            control.KeyDown += OnEditingControlKeyDown;
            control.Leave += OnEditingControlLeave;
            control.Focus();
            Invalidate();
            return true;
        }

        /// <summary>Commits the edited value to the cell. A value that doesn't fit the cell's type is dropped (returns false).</summary>
        public bool EndEdit()
        {
            if (_editingControl == null) return true;
            Cell cell = _editingCell;
            object value;
            bool parsed = true;
            try
            {
                value = cell.ParseFormattedValue(((IEditingControl)_editingControl).FormattedValue);
            }
            catch (Exception e) when (e is FormatException || e is ArgumentException || e is InvalidCastException || e is OverflowException
                || e is NotSupportedException)
            {
                value = null;
                parsed = false;
            }
            CloseEditingControl();
            if (parsed && !Equals(value, cell.Value)) cell.Value = value;
            return parsed;
        }

        /// <summary>Closes the editing control, the cell keeping its value.</summary>
        internal void CancelEdit()
        {
            if (_editingControl != null) CloseEditingControl();
        }

        private void CloseEditingControl()
        {
            Control control = _editingControl;
            Cell cell = _editingCell;
            bool hadFocus = control.ContainsFocus;
            _editingControl = null;
            _editingCell = null;
            control.KeyDown -= OnEditingControlKeyDown;
            control.Leave -= OnEditingControlLeave;
            Controls.Remove(control);
            control.Dispose();
            cell.TerminateEditingControl(cell.RowIndex);
            if (hadFocus) Focus();
            Invalidate();
        }

        private void OnEditingControlLeave(object sender, EventArgs e)
        {
            EndEdit();
        }

        private void OnEditingControlKeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Enter) { EndEdit(); e.SuppressKeyPress = true; }
            else if (e.KeyCode == Keys.Escape) { CancelEdit(); e.SuppressKeyPress = true; }
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            Focus();
            Cell cell = HitTest(e.Location);
            if (cell == null || !cell.Selectable || !cell.Section.Selectable)
            {
                EndEdit();
                return;
            }
            bool wasCurrent = cell == _current;
            Keys modifiers = ModifierKeys;
            if ((modifiers & Keys.Shift) != 0 && AllowUserToShiftSelect && _anchor != null)
            {
                SelectRange(_anchor, cell);
                CurrentCell = cell;
            }
            else if ((modifiers & Keys.Control) != 0)
            {
                cell.Selected = !(cell.Selected && AllowUserToReverseSelect);
                CurrentCell = _anchor = cell;
            }
            else
            {
                ClearSelection();
                cell.Selected = true;
                CurrentCell = _anchor = cell;
                // A click on the current cell edits it; on another cell it moves there (typing then replaces the value).
                if (wasCurrent) BeginEdit(false);
            }
            Invalidate();
        }

        private void ClearSelection()
        {
            foreach (Section s in _columnHeaders) foreach (Cell c in s.Cells) c.Selected = false;
            foreach (Section s in _rows) foreach (Cell c in s.Cells) c.Selected = false;
            foreach (Section s in _columnFooters) foreach (Cell c in s.Cells) c.Selected = false;
        }

        /// <summary>Selects the cells between two cells: by cell index, across the rows between theirs.</summary>
        private void SelectRange(Cell from, Cell to)
        {
            ClearSelection();
            int first = Math.Min(from.CellIndex, to.CellIndex), last = Math.Max(from.CellIndex, to.CellIndex);
            var fromRow = from.Section as Row;
            var toRow = to.Section as Row;
            if (fromRow == null || toRow == null)
            {
                if (from.Section != to.Section) { to.Selected = true; return; }
                for (int i = first; i <= last; i++) if (to.Section.Cells[i].Selectable) to.Section.Cells[i].Selected = true;
                return;
            }
            for (int r = Math.Min(fromRow.Index, toRow.Index); r <= Math.Max(fromRow.Index, toRow.Index); r++)
                for (int i = first; i <= last; i++)
                    if (_rows[r].Cells[i].Selectable) _rows[r].Cells[i].Selected = true;
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (e.KeyCode == Keys.F2) BeginEdit(false);
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            base.OnKeyPress(e);
            if (char.IsControl(e.KeyChar) || _editingControl != null || !BeginEdit(true)) return;
            var textBox = _editingControl as TextBoxBase;
            if (textBox == null) return;
            textBox.SelectedText = e.KeyChar.ToString();
            e.Handled = true;
        }
    }
}
