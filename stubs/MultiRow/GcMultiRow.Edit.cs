// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: current cell, selection and editing.
using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class GcMultiRow
    {
        private Cell _current;
        private Cell _anchor;
        private Cell _editingCell;
        private Control _editingControl;

        /// <summary>The cell with the focus frame; moving it commits a running edit and validates the cell left.</summary>
        public Cell CurrentCell
        {
            get { return _current; }
            set
            {
                if (value == _current) return;
                if (!EndEdit()) return;
                if (_current != null && !Validate(_current, ValidateReasons.CellValidating)) return;
                Cell previous = _current;
                _current = value;
                if (value != null && !value.Selected) SelectOnly(value);
                Invalidate();
                OnCurrentCellChanged(previous);
            }
        }

        /// <summary>The control over the cell being edited, or null.</summary>
        public Control EditingControl { get { return _editingControl; } }

        private static bool CanEdit(Cell cell)
        {
            return cell != null && (cell.EditType != null || cell is IEditingCell) && !cell.ReadOnly && cell.Selectable
                && cell.Section != null && cell.Section.Selectable && !cell.Section.ReadOnly;
        }

        /// <summary>
        /// Starts editing the current cell: puts its EditType control over it, filled with its value; a cell that is
        /// its own editor (IEditingCell, no EditType) is edited in place.
        /// </summary>
        public bool BeginEdit(bool selectAll)
        {
            if (_editingCell != null) return true;
            Cell cell = _current;
            if (!CanEdit(cell)) return false;
            if (cell.EditType == null)
            {
                var editingCell = (IEditingCell)cell;
                _editingCell = cell;
                cell.InitializeEditingControl(cell.RowIndex, cell.FormattedValue, cell.InheritedStyle);
                editingCell.PrepareEditingCellForEdit(selectAll);
                editingCell.EditingCellValueChanged += OnEditorDirtyStateChanged;
                Invalidate();
                return true;
            }
            var control = (Control)Activator.CreateInstance(cell.EditType);
            var editor = (IEditingControl)control;
            editor.GcMultiRow = this;
            editor.RowIndex = cell.RowIndex;
            editor.ZoomFactor = _zoomFactor;
            _editingControl = control;
            _editingCell = cell;
            Rectangle bounds = GetCellDisplayRectangle(cell);
            control.Bounds = Rectangle.Inflate(new Rectangle((int)(bounds.X * _zoomFactor), (int)(bounds.Y * _zoomFactor),
                (int)(bounds.Width * _zoomFactor), (int)(bounds.Height * _zoomFactor)), -2, -2);
            Controls.Add(control);
            CellStyle style = cell.InheritedStyle;
            bool applied;
            cell.InitializeEditingControl(cell.RowIndex, FormatForDisplay(cell, style, out applied), style);
            editor.PrepareEditingControlForEdit(selectAll);
            editor.DirtyStateChanged += OnEditorDirtyStateChanged;
            control.KeyDown += OnEditingControlKeyDown;
            control.Leave += OnEditingControlLeave;
            control.Focus();
            Invalidate();
            return true;
        }

        private void OnEditorDirtyStateChanged(object sender, EventArgs e)
        {
            if (_editingCell != null) OnCellEditedValueChanged(_editingCell);
        }

        /// <summary>Commits the edited value to the cell. A value that doesn't fit the cell's type, or fails a validator that keeps the focus, is refused (returns false).</summary>
        public bool EndEdit()
        {
            if (_editingCell == null) return true;
            Cell cell = _editingCell;
            object value;
            bool parsed = TryParseEdited(cell, out value);
            if (parsed && !ValidateValue(cell, value, ValidateReasons.EndEdit)) return false;
            CloseEditingControl();
            if (parsed && !Equals(value, cell.Value)) cell.Value = value;
            return parsed;
        }

        /// <summary>Closes the editing control, the cell keeping its value.</summary>
        internal void CancelEdit()
        {
            if (_editingCell != null) CloseEditingControl();
        }

        private void CloseEditingControl()
        {
            Control control = _editingControl;
            Cell cell = _editingCell;
            _editingControl = null;
            _editingCell = null;
            if (control != null)
            {
                bool hadFocus = control.ContainsFocus;
                ((IEditingControl)control).DirtyStateChanged -= OnEditorDirtyStateChanged;
                control.KeyDown -= OnEditingControlKeyDown;
                control.Leave -= OnEditingControlLeave;
                Controls.Remove(control);
                control.Dispose();
                if (hadFocus) Focus();
            }
            var editingCell = cell as IEditingCell;
            if (control == null && editingCell != null) editingCell.EditingCellValueChanged -= OnEditorDirtyStateChanged;
            cell.TerminateEditingControl(cell.RowIndex);
            Invalidate();
        }

        private void OnEditingControlLeave(object sender, EventArgs e)
        {
            if (ContainsFocus) return;
            EndEdit();
        }

        private void OnEditingControlKeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Enter && !_shortcutKeyManager.Contains(Keys.Enter)) { EndEdit(); e.SuppressKeyPress = true; }
            else if (e.KeyCode == Keys.Escape) { Validate(_editingCell, ValidateReasons.CancelEdit); CancelEdit(); e.SuppressKeyPress = true; }
        }

        /// <summary>
        /// Tab (Shift+Tab): the current cell moves to the next (previous) selectable cell, by TabIndex within a section,
        /// the sections as shown, and scrolls into view; past the last (first) one the focus goes to the next (previous) control.
        /// </summary>
        internal void MoveToNextCell(bool forward)
        {
            var cells = _columnHeaders.Cast<Section>().Concat(_rows.Where(row => row.Visible)).Concat(_columnFooters).Where(s => s.Selectable)
                .SelectMany(s => s.Cells.Where(c => c.Selectable && !(c is HeaderCell)).OrderBy(c => c.TabIndex)).ToList();
            int i = cells.IndexOf(_current);
            i = i < 0 ? (forward ? 0 : cells.Count - 1) : i + (forward ? 1 : -1);
            if (i < 0 || i >= cells.Count) { if (Parent != null) Parent.SelectNextControl(this, forward, true, true, true); return; }
            CurrentCell = cells[i];
            Rectangle r = GetCellDisplayRectangle(cells[i]), area = RowsArea;
            int dy = r.Top < area.Top ? r.Top - area.Top : r.Bottom > area.Bottom ? Math.Min(r.Top - area.Top, r.Bottom - area.Bottom) : 0;
            if (cells[i].Section is Row && dy != 0) _scrollBar.Value = Math.Max(0, Math.Min(_scrollBar.Maximum - _scrollBar.LargeChange, _scrollY + dy));
        }

        /// <summary>Where a point of the control lies in unzoomed grid units.</summary>
        private Point ToLogical(Point p)
        {
            return new Point((int)(p.X / _zoomFactor), (int)(p.Y / _zoomFactor));
        }

        private CellMouseEventArgs CellMouseArgs(Cell cell, MouseEventArgs e)
        {
            Rectangle r = GetCellDisplayRectangle(cell);
            Point p = ToLogical(e.Location);
            return new CellMouseEventArgs(cell, e.Button, e.Clicks, new Point(p.X - r.X, p.Y - r.Y));
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            Focus();
            Cell cell = HitTest(ToLogical(e.Location));
            if (cell == null) { EndEdit(); return; }
            if (cell is HeaderCell && !(cell.Section is Row))
            {
                EndEdit();
                OnHeaderMouseDown((HeaderCell)cell, CellMouseArgs(cell, e));
                return;
            }
            if (!cell.Selectable || !cell.Section.Selectable)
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
                bool reverse = cell.Selected && AllowUserToReverseSelect;
                cell.Selected = true; // so that becoming current doesn't leave it the only selected cell
                CurrentCell = _anchor = cell;
                cell.Selected = !reverse;
            }
            else
            {
                if (!wasCurrent) Select(cell);
                if (_current != cell) return;
                if (e.Clicks >= 2 && CanEditInViewMode && (EditMode == EditMode.EditOnKeystrokeOrShortcutKey || EditMode == EditMode.EditOnKeystroke))
                    BeginEdit(false);
                // A click on the current cell edits it; on another cell it moves there (typing then replaces the value).
                else if (wasCurrent && cell.EditType != null && CanEditInViewMode && EditMode == EditMode.EditOnKeystrokeOrShortcutKey) BeginEdit(false);
            }
            cell.OnMouseDownInternal(CellMouseArgs(cell, e));
            Invalidate();
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            base.OnMouseUp(e);
            if (_current != null) _current.OnMouseUpInternal(CellMouseArgs(_current, e));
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
            if (_current != null && _editingCell == null) _current.OnKeyDownInternal(new CellKeyEventArgs(_current, e.KeyData));
            if (e.KeyCode == Keys.F2 && CanEditInViewMode && EditMode != EditMode.EditProgrammatically && EditMode != EditMode.EditOnKeystroke) BeginEdit(false);
            else if (e.KeyCode == Keys.Space && _current is CheckBoxCell && _editingCell == null) ((CheckBoxCell)_current).Toggle();
            else if (HandleGridKey(e.KeyData)) e.Handled = true;
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            base.OnKeyPress(e);
            if (char.IsControl(e.KeyChar) || _editingCell != null) return;
            if (!CanEditInViewMode || (EditMode != EditMode.EditOnKeystrokeOrShortcutKey && EditMode != EditMode.EditOnKeystroke) || !BeginEdit(true)) return;
            var textBox = _editingControl as TextBoxBase;
            if (textBox == null) return;
            // The first key replaces the selected value (Mono's MaskedTextBox ignores SelectedText).
            if (textBox is MaskedTextBox) { textBox.Text = e.KeyChar.ToString(); ((IEditingControl)textBox).PrepareEditingControlForEdit(false); }
            else textBox.SelectedText = e.KeyChar.ToString();
            e.Handled = true;
        }

        protected override bool IsInputKey(Keys keyData)
        {
            Keys key = keyData & Keys.KeyCode;
            if (key == Keys.Up || key == Keys.Down || key == Keys.Left || key == Keys.Right || key == Keys.Add || key == Keys.Subtract) return true;
            return base.IsInputKey(keyData);
        }
    }
}
