// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the grid members part 010 uses (unbound and virtual rows, events, sorting, filtering, zoom, scrolling, viewports).
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Design;
using System.Linq;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class GcMultiRow
    {
        private int _unboundRowCount;
        private float _zoomFactor = 1f;
        private int _scrollX;
        private HScrollBar _hScrollBar;
        private CellStyle _defaultCellStyle;
        private CellStyle _alternatingRowsDefaultCellStyle;
        private ShortcutKeyManager _shortcutKeyManager = ShortcutKeyManager.CreateDefault();
        // Split lines, in unzoomed units: the x of each vertical one and the y of each horizontal one, in order. The bands
        // between them each keep a scroll position; _scrollX and _scrollY hold those of the bands in use (_bandX, _bandY):
        // the active pane's, which the scroll bars and keys move, or while painting, the pane being drawn.
        private readonly List<int> _splitX = new List<int>(), _splitY = new List<int>();
        private readonly List<int> _bandScrollX = new List<int> { 0 }, _bandScrollY = new List<int> { 0 };
        private int _bandX, _bandY;
        private int _lastFirstRow;

        public event EventHandler<CellPaintingEventArgs> CellPainting;
        public event EventHandler SelectionChanged;
        public event EventHandler<CellFormattingEventArgs> CellFormatting;
        public event EventHandler<CellParsingEventArgs> CellParsing;
        public event EventHandler<CellEditedFormattedValueChangedEventArgs> CellEditedFormattedValueChanged;
        public event EventHandler<SortCompareEventArgs> SortCompare;
        public event EventHandler<MultiRowBindingCompleteEventArgs> DataBindingComplete;
        public event EventHandler<CellValueEventArgs> CellValueNeeded;
        public event EventHandler<CellValueEventArgs> CellValuePushed;
        public event EventHandler<CellEventArgs> RowValidated;
        public event QuestionEventHandler CancelRowEdit;
        public event EventHandler<RowEventArgs> UserDeletedRow;
        public event EventHandler<RowEventArgs> NewRowNeeded;
        public event ScrollEventHandler Scroll;
        public event EventHandler ZoomFactorChanged;
        public event EventHandler DataSourceChanged;
        public event EventHandler<RowsAddedEventArgs> RowsAdded;
        public event EventHandler<RowsRemovedEventArgs> RowsRemoved;

        /// <summary>Process-wide: underline vertical text at its side. Stored only.</summary>
        public static bool UseVerticalUnderLine { get; set; }

        /// <summary>Rows, the new row included. Without a data source, setting it makes that many rows (the last the new row while AllowUserToAddRows).</summary>
        public int RowCount
        {
            get { return _rows.Count; }
            set
            {
                if (_list != null) throw new InvalidOperationException("RowCount can't be set while the grid is bound.");
                int old = _rows.Count;
                _unboundRowCount = Math.Max(0, value - (_allowUserToAddRows ? 1 : 0));
                SetUnboundRows();
                if (_rows.Count > old) OnRowsAdded(new RowsAddedEventArgs(old, _rows.Count - old));
                else if (_rows.Count < old) OnRowsRemoved(new RowsRemovedEventArgs(_rows.Count, old - _rows.Count));
            }
        }

        /// <summary>Whether the new row is shown after the other rows.</summary>
        public bool AllowUserToAddRows
        {
            get { return _allowUserToAddRows; }
            set
            {
                if (_allowUserToAddRows == value) return;
                _allowUserToAddRows = value;
                if (_template == null) return;
                CancelEdit();
                if (value) AddRow(null);
                else if (_rows.Count > 0 && _rows[_rows.Count - 1].IsNewRow) _rows.List.RemoveAt(_rows.Count - 1);
                if (_current != null && _current.Section is Row && !_rows.Contains((Row)_current.Section)) _current = null;
                UpdateScrollBar();
                Invalidate();
            }
        }

        /// <summary>Delete on a selected row removes it.</summary>
        public bool AllowUserToDeleteRows { get; set; } = true;
        /// <summary>Stored only.</summary>
        public bool AllowUserToResize { get; set; }
        /// <summary>Ctrl+wheel zooms.</summary>
        public bool AllowUserToZoom { get; set; } = true;
        /// <summary>Keeps the values of unbound cells, by row and cell name, when another template is set.</summary>
        public bool RestoreValue { get; set; }
        /// <summary>Cell values come from CellValueNeeded and go to CellValuePushed.</summary>
        public bool VirtualMode { get; set; }
        public bool MultiSelect { get; set; }
        /// <summary>Typing, F2, a double-click or a click on the current cell starts editing unless set otherwise.</summary>
        public EditMode EditMode { get; set; } = EditMode.EditOnKeystrokeOrShortcutKey;
        public ViewMode ViewMode { get; set; }
        /// <summary>Stored only: scrolling moves by rows.</summary>
        public ScrollMode ScrollMode { get; set; }
        private ScrollBars _scrollBars = ScrollBars.Both;

        /// <summary>Which scroll bars may show; the grid scrolls by code and keys either way.</summary>
        public ScrollBars ScrollBars
        {
            get { return _scrollBars; }
            set { _scrollBars = value; UpdateScrollBar(); }
        }
        /// <summary>The cells up to this one stay at the left while the rest scroll sideways.</summary>
        public string FreezeLeftCellName { get; set; }
        /// <summary>The cells from this one on stay at the right.</summary>
        public string FreezeRightCellName { get; set; }
        /// <summary>The cells left of the row's cell of this index stay at the left while the rest scroll sideways.</summary>
        public int FreezeLeftCellIndex { get { return _freezeLeftCellIndex; } set { _freezeLeftCellIndex = value; Invalidate(); } }
        /// <summary>This many first rows stay at the top while the rest scroll.</summary>
        public int FreezeTopRowCount { get { return _freezeTopRowCount; } set { _freezeTopRowCount = value; Invalidate(); } }
        private int _freezeLeftCellIndex, _freezeTopRowCount;
        /// <summary>Stored only.</summary>
        public FreezeLines FreezeLines { get; set; }
        /// <summary>The bars between split panes are drawn in its colour and width.</summary>
        public SplitStyle SplitStyle { get; set; }
        /// <summary>Stored only.</summary>
        public Office2007Style ScrollBarOffice2007Style { get; set; }
        public Office2007Style SplitOffice2007Style { get; set; }
        public SizeF TemplateScaleSize { get; set; }

        public CellStyle DefaultCellStyle
        {
            get { return _defaultCellStyle ?? (_defaultCellStyle = Watch(null, null)); }
            set { _defaultCellStyle = Watch(_defaultCellStyle, value); Invalidate(); }
        }

        /// <summary>Applied to the odd rows (the second, fourth, ...).</summary>
        public CellStyle AlternatingRowsDefaultCellStyle
        {
            get { return _alternatingRowsDefaultCellStyle ?? (_alternatingRowsDefaultCellStyle = Watch(null, null)); }
            set { _alternatingRowsDefaultCellStyle = Watch(_alternatingRowsDefaultCellStyle, value); Invalidate(); }
        }

        /// <summary>The given style (or a new one) in place of the old: the grid draws again when it changes.</summary>
        private CellStyle Watch(CellStyle old, CellStyle style)
        {
            if (old != null) old.Changed -= OnStyleChanged;
            style = style ?? new CellStyle();
            style.Changed += OnStyleChanged;
            return style;
        }

        private void OnStyleChanged(object sender, EventArgs e)
        {
            Invalidate();
        }

        [Editor(typeof(ShortcutKeyManagerEditor), typeof(UITypeEditor))]
        public ShortcutKeyManager ShortcutKeyManager
        {
            get { return _shortcutKeyManager; }
            set { _shortcutKeyManager = value ?? new ShortcutKeyManager(); }
        }

        /// <summary>Layout and fonts are drawn at this scale (0.1 to 4).</summary>
        public float ZoomFactor
        {
            get { return _zoomFactor; }
            set
            {
                value = Math.Max(0.1f, Math.Min(4f, value));
                if (value == _zoomFactor) return;
                EndEdit();
                _zoomFactor = value;
                UpdateScrollBar();
                Invalidate();
                if (ZoomFactorChanged != null) ZoomFactorChanged(this, EventArgs.Empty);
            }
        }

        /// <summary>The client area in unzoomed units.</summary>
        private Size LogicalClientSize
        {
            get
            {
                Size size = ClientSize;
                if (_scrollBar.Visible) size.Width -= _scrollBar.Width;
                if (_hScrollBar != null && _hScrollBar.Visible) size.Height -= _hScrollBar.Height;
                return new Size((int)(size.Width / _zoomFactor), (int)(size.Height / _zoomFactor));
            }
        }

        /// <summary>The width of the template's row, unzoomed.</summary>
        public int SectionWidth
        {
            get { return _template == null ? 0 : _template.Row.Width; }
        }

        public bool IsCurrentCellInEditMode { get { return _editingControl != null || _editingCell != null; } }

        private readonly Panel _editingPanel = new Panel();

        /// <summary>The panel under the editing control; the editor covers its cell here, so the panel shows nowhere.</summary>
        public Control EditingPanel { get { return _editingPanel; } }

        public Cell this[int rowIndex, int cellIndex] { get { return _rows[rowIndex].Cells[cellIndex]; } }
        public Cell this[int rowIndex, string cellName] { get { return _rows[rowIndex].Cells[cellName]; } }

        public void SetValue(int rowIndex, int cellIndex, object value)
        {
            _rows[rowIndex].Cells[cellIndex].Value = value;
        }

        /// <summary>The cells that are selected, in row order.</summary>
        public IList<Cell> SelectedCells
        {
            get
            {
                var cells = new List<Cell>();
                foreach (Section s in _columnHeaders) foreach (Cell c in s.Cells) if (c.Selected) cells.Add(c);
                foreach (Row r in _rows) foreach (Cell c in r.Cells) if (c.Selected) cells.Add(c);
                return cells;
            }
        }

        /// <summary>The current cell's row and cell index; setting it moves the current cell there and scrolls its row into view.</summary>
        public CellPosition CurrentCellPosition
        {
            get { return _current == null || !(_current.Section is Row) ? CellPosition.Empty : new CellPosition(_current.RowIndex, _current.CellIndex); }
            set
            {
                if (value == CellPosition.Empty || value.RowIndex < 0 || value.RowIndex >= _rows.Count) { CurrentCell = null; return; }
                Row row = _rows[value.RowIndex];
                int cellIndex = Math.Max(0, Math.Min(row.Cells.Count - 1, value.CellIndex));
                if (row.Cells.Count == 0) return;
                Select(row.Cells[cellIndex]);
                ScrollRowIntoView(row);
            }
        }

        /// <summary>Makes the cell current and the only selected one.</summary>
        internal void Select(Cell cell)
        {
            if (cell == _current) return;
            if (_current != null) ClearSelection();
            CurrentCell = cell;
            if (_current == cell) _anchor = cell;
        }

        /// <summary>Selects the cell alone (its whole row in the ListBox and Row views).</summary>
        private void SelectOnly(Cell cell)
        {
            ClearSelection();
            if (ViewMode == ViewMode.ListBox || ViewMode == ViewMode.Row)
            {
                foreach (Cell c in cell.Section.Cells) if (c.Selectable && !(c is HeaderCell)) c.Selected = true;
            }
            else cell.Selected = true;
        }

        internal void OnCurrentCellChanged(Cell previous)
        {
            if (previous != null && _current != null && previous.Section != _current.Section && previous.Section is Row)
                OnRowLeft((Row)previous.Section);
            if (_current != null) _current.OnEnterInternal(new CellEventArgs(_current));
            if (SelectionChanged != null) SelectionChanged(this, EventArgs.Empty);
            if (_current != null && EditMode == EditMode.EditOnEnter && CanEditInViewMode) BeginEdit(true);
        }

        private bool CanEditInViewMode { get { return ViewMode != ViewMode.ListBox && ViewMode != ViewMode.Display; } }

        /// <summary>The header cells of the cell's row (Horizontal) or of the column header sections (Vertical) that line up with the cell.</summary>
        public IEnumerable<HeaderCell> GetIntersectedHeaderCells(int rowIndex, int cellIndex, Orientation orientation, MultiRowSelectionMode mode)
        {
            var result = new List<HeaderCell>();
            if (rowIndex < 0 || rowIndex >= _rows.Count) return result;
            Cell cell = _rows[rowIndex].Cells[cellIndex];
            if (orientation == Orientation.Horizontal)
            {
                foreach (Cell c in _rows[rowIndex].Cells)
                    if (c is HeaderCell && c.Location.Y < cell.Location.Y + cell.Size.Height && cell.Location.Y < c.Location.Y + c.Size.Height) result.Add((HeaderCell)c);
            }
            else
            {
                foreach (Section s in _columnHeaders)
                    foreach (Cell c in s.Cells)
                        if (c is HeaderCell && !(c is CornerHeaderCell) && c.Location.X < cell.Location.X + cell.Size.Width && cell.Location.X < c.Location.X + c.Size.Width)
                            result.Add((HeaderCell)c);
            }
            return result;
        }

        // ---- unbound and virtual rows ----

        private void SetUnboundRows()
        {
            CancelEdit();
            if (_template == null) return;
            int dataRows = _rows.Count - (_rows.Count > 0 && _rows[_rows.Count - 1].IsNewRow ? 1 : 0);
            while (dataRows > _unboundRowCount)
            {
                Row removed = _rows[dataRows - 1];
                if (_current != null && _current.Section == removed) _current = null;
                _rows.List.RemoveAt(--dataRows);
            }
            if (dataRows < _unboundRowCount)
            {
                Row newRow = dataRows < _rows.Count ? _rows[dataRows] : null;
                if (newRow != null) _rows.List.Remove(newRow);
                while (dataRows < _unboundRowCount) { AddRow(null).IsNewRow = false; dataRows++; }
                if (newRow != null) { newRow.Index = _rows.Count; _rows.List.Add(newRow); }
            }
            if (_allowUserToAddRows && (_rows.Count == 0 || !_rows[_rows.Count - 1].IsNewRow)) AddRow(null);
            UpdateScrollBar();
            Invalidate();
        }

        /// <summary>With RestoreValue, the unbound cells' values of every row by cell name, else null.</summary>
        private List<Dictionary<string, object>> SaveUnboundValues()
        {
            if (!RestoreValue || VirtualMode || _template == null) return null;
            var saved = new List<Dictionary<string, object>>();
            foreach (Row row in _rows)
            {
                var values = new Dictionary<string, object>();
                foreach (Cell cell in row.Cells)
                    if (!string.IsNullOrEmpty(cell.Name) && !row.HasField(cell.DataField) && !(cell is HeaderCell) && !(cell is SummaryCell))
                        values[cell.Name] = cell.PendingValue;
                saved.Add(values);
            }
            return saved;
        }

        private void RestoreUnboundValues(List<Dictionary<string, object>> saved)
        {
            if (saved == null) return;
            for (int i = 0; i < saved.Count && i < _rows.Count; i++)
                foreach (Cell cell in _rows[i].Cells)
                {
                    object value;
                    if (cell.Name != null && saved[i].TryGetValue(cell.Name, out value)) cell.PendingValue = value;
                }
            Invalidate();
        }

        private Row _pushedRow;

        internal object GetVirtualValue(Cell cell)
        {
            if (cell is HeaderCell || cell is SummaryCell) return cell.PendingValue;
            var e = new CellValueEventArgs(cell, null);
            if (CellValueNeeded != null) CellValueNeeded(this, e);
            return e.Value;
        }

        internal void PushVirtualValue(Cell cell, object value)
        {
            if (cell is HeaderCell || cell is SummaryCell) { cell.PendingValue = value; return; }
            var row = (Row)cell.Section;
            if (row.IsNewRow)
            {
                // The first value given to the new row makes it a row, and a new row follows it.
                if (NewRowNeeded != null) NewRowNeeded(this, new RowEventArgs(row));
                row.IsNewRow = false;
                _unboundRowCount++;
                AddRow(null);
                UpdateScrollBar();
                OnRowsAdded(new RowsAddedEventArgs(_rows.Count - 1, 1));
            }
            _pushedRow = row;
            if (CellValuePushed != null) CellValuePushed(this, new CellValueEventArgs(cell, value));
        }

        /// <summary>Leaving a row validates it: its validators run with RowValidating, then RowValidated is raised.</summary>
        private void OnRowLeft(Row row)
        {
            if (!_rows.Contains(row)) return;
            foreach (Cell cell in row.Cells) Validate(cell, ValidateReasons.RowValidating);
            if (RowValidated != null && row.Cells.Count > 0) RowValidated(this, new CellEventArgs(row.Cells[0]));
            _pushedRow = null;
        }

        /// <summary>Esc on a row not being edited: CancelRowEdit, and a row just added in virtual mode is taken away again.</summary>
        internal void CancelRow()
        {
            Cell current = _current;
            if (current == null || !(current.Section is Row)) return;
            var row = (Row)current.Section;
            foreach (Cell cell in row.Cells) Validate(cell, ValidateReasons.CancelRow);
            if (CancelRowEdit != null) CancelRowEdit(this, new QuestionEventArgs());
            if (VirtualMode && _pushedRow == row && row.Index == _rows.Count - 2 && _allowUserToAddRows)
            {
                _rows.List.RemoveAt(_rows.Count - 1);
                row.IsNewRow = true;
                _unboundRowCount--;
                OnRowsRemoved(new RowsRemovedEventArgs(_rows.Count, 1));
            }
            _pushedRow = null;
            UpdateScrollBar();
            Invalidate();
        }

        /// <summary>Delete on a selected row (AllowUserToDeleteRows): removes it and raises UserDeletedRow.</summary>
        internal bool DeleteCurrentRow()
        {
            if (!AllowUserToDeleteRows || _current == null || !(_current.Section is Row)) return false;
            var row = (Row)_current.Section;
            if (row.IsNewRow) return false;
            CancelEdit();
            _current = null;
            if (row.DataBoundItem != null && _list != null)
            {
                _addingItem = true;
                try { _list.Remove(row.DataBoundItem); }
                finally { _addingItem = false; }
            }
            else _unboundRowCount--;
            _rows.List.Remove(row);
            for (int i = 0; i < _rows.Count; i++) _rows[i].Index = i;
            if (UserDeletedRow != null) UserDeletedRow(this, new RowEventArgs(row));
            OnRowsRemoved(new RowsRemovedEventArgs(row.Index, 1));
            UpdateScrollBar();
            Invalidate();
            return true;
        }

        // ---- events raised for the core ----

        protected virtual void OnDataSourceChanged(EventArgs e)
        {
            if (DataSourceChanged != null) DataSourceChanged(this, e);
        }

        protected virtual void OnDataBindingComplete(MultiRowBindingCompleteEventArgs e)
        {
            if (DataBindingComplete != null) DataBindingComplete(this, e);
        }

        protected virtual void OnRowsAdded(RowsAddedEventArgs e)
        {
            if (RowsAdded != null) RowsAdded(this, e);
        }

        protected virtual void OnRowsRemoved(RowsRemovedEventArgs e)
        {
            if (RowsRemoved != null) RowsRemoved(this, e);
        }

        internal void OnCellEditedValueChanged(Cell cell)
        {
            ValidateValue(cell, EditedFormattedValue(cell), ValidateReasons.EditedFormattedValueChanged);
            if (CellEditedFormattedValueChanged != null) CellEditedFormattedValueChanged(this, new CellEditedFormattedValueChangedEventArgs(cell));
        }

        /// <summary>Writes the value being edited to the cell (and so to the data), the edit going on.</summary>
        public bool CommitEdit()
        {
            if (_editingCell == null) return true;
            Cell cell = _editingCell;
            object value;
            if (!TryParseEdited(cell, out value)) return false;
            if (!Equals(value, cell.Value)) cell.Value = value;
            var editable = (cell.Section as Row) == null ? null : ((Row)cell.Section).DataBoundItem as IEditableObject;
            if (editable != null) editable.EndEdit();
            return true;
        }

        /// <summary>The edited value as the cell stores it: through CellParsing, else the cell's own parsing.</summary>
        internal bool TryParseEdited(Cell cell, out object value)
        {
            object formatted = EditedFormattedValue(cell);
            var e = new CellParsingEventArgs(cell, formatted);
            if (CellParsing != null) CellParsing(this, e);
            if (e.ParsingApplied) { value = e.Value; return true; }
            try
            {
                value = cell.ParseFormattedValue(e.Value);
                return true;
            }
            catch (Exception ex) when (ex is FormatException || ex is ArgumentException || ex is InvalidCastException || ex is OverflowException
                || ex is NotSupportedException)
            {
                value = null;
                return false;
            }
        }

        private object EditedFormattedValue(Cell cell)
        {
            var editingCell = cell as IEditingCell;
            if (_editingControl == null && editingCell != null) return editingCell.EditingCellFormattedValue;
            return _editingControl == null ? cell.FormattedValue : ((IEditingControl)_editingControl).FormattedValue;
        }

        /// <summary>What the cell shows: its formatted value, through CellFormatting.</summary>
        internal object FormatForDisplay(Cell cell, CellStyle style, out bool applied)
        {
            applied = false;
            object value = cell.Value;
            var e = new CellFormattingEventArgs(cell, value, style);
            cell.OnCellFormattingInternal(e);
            if (CellFormatting != null) CellFormatting(this, e);
            applied = e.FormattingApplied;
            if (e.FormattingApplied) return e.Value;
            if (!ReferenceEquals(e.Value, value) && !Equals(e.Value, value)) return cell.FormatValue(e.Value);
            return cell.FormattedValue;
        }

        // ---- sorting ----

        /// <summary>Orders the rows (the new row stays last) by the given cells and comparers; rows keep their cells and styles.</summary>
        public void Sort(SortItem[] sortItems)
        {
            if (_template == null || sortItems == null || sortItems.Length == 0) return;
            EndEdit();
            var rows = _rows.Where(r => !r.IsNewRow).ToList();
            var indexOf = new Dictionary<Row, int>();
            foreach (Row r in rows) indexOf[r] = r.Index;
            Comparison<Row> compare = (a, b) =>
            {
                foreach (SortItem item in sortItems)
                {
                    int cellIndex = a.Cells.IndexOf(a.Cells[item.CellName]);
                    int result = CompareCells(item, cellIndex, a, b, indexOf);
                    if (result != 0) return item.SortOrder == SortOrder.Descending ? -result : result;
                }
                return indexOf[a].CompareTo(indexOf[b]);
            };
            // A stable merge sort: SortCompare handlers read the rows by their index before sorting.
            var sorted = MergeSort(rows, compare);
            Row newRow = _rows.Count > 0 && _rows[_rows.Count - 1].IsNewRow ? _rows[_rows.Count - 1] : null;
            _rows.List.Clear();
            foreach (Row r in sorted) { r.Index = _rows.Count; _rows.List.Add(r); }
            if (newRow != null) { newRow.Index = _rows.Count; _rows.List.Add(newRow); }
            Invalidate();
        }

        private static List<Row> MergeSort(List<Row> rows, Comparison<Row> compare)
        {
            if (rows.Count <= 1) return rows;
            int mid = rows.Count / 2;
            List<Row> left = MergeSort(rows.GetRange(0, mid), compare), right = MergeSort(rows.GetRange(mid, rows.Count - mid), compare);
            var merged = new List<Row>(rows.Count);
            int i = 0, j = 0;
            while (i < left.Count && j < right.Count) merged.Add(compare(right[j], left[i]) < 0 ? right[j++] : left[i++]);
            while (i < left.Count) merged.Add(left[i++]);
            while (j < right.Count) merged.Add(right[j++]);
            return merged;
        }

        private int CompareCells(SortItem item, int cellIndex, Row a, Row b, Dictionary<Row, int> indexOf)
        {
            object v1 = a.Cells[cellIndex].Value, v2 = b.Cells[cellIndex].Value;
            if (item.Comparer != null) return item.Comparer.Compare(v1, v2);
            if (SortCompare != null)
            {
                var e = new SortCompareEventArgs(cellIndex, item.CellName, indexOf[a], indexOf[b]);
                SortCompare(this, e);
                if (e.Handled) return e.SortResult;
            }
            return Comparer.Default.Compare(v1 is DBNull ? null : v1, v2 is DBNull ? null : v2);
        }

        /// <summary>A click on a header with SortMode Automatic sorts by its SortCellName, flipping its glyph.</summary>
        private void SortByHeader(ColumnHeaderCell header)
        {
            string cellName = header.SortCellName;
            if (string.IsNullOrEmpty(cellName) || _template == null || !_template.Row.Cells.Any(c => c.Name == cellName)) return;
            SortOrder order = header.SortGlyphDirection == SortOrder.Ascending ? SortOrder.Descending : SortOrder.Ascending;
            foreach (Section s in _columnHeaders)
                foreach (Cell c in s.Cells)
                {
                    var other = c as ColumnHeaderCell;
                    if (other != null && other != header) other.SortGlyphDirection = SortOrder.None;
                }
            Sort(new[] { new SortItem(cellName, order) });
            header.SortGlyphDirection = order;
        }

        // ---- filtering ----

        /// <summary>Hides the rows that a filtering cell of a header section, or a header drop-down's chosen item, leaves out.</summary>
        internal void ApplyFilters()
        {
            var filters = new List<IFilteringCell>();
            foreach (Section s in _columnHeaders)
                foreach (Cell c in s.Cells)
                {
                    var f = c as IFilteringCell;
                    if (f != null && f.FilteringCellIndex >= 0) filters.Add(f);
                }
            var dropDownFilters = new List<HeaderDropDownList>();
            foreach (Section s in _columnHeaders)
                foreach (Cell c in s.Cells)
                {
                    var h = c as ColumnHeaderCell;
                    if (h != null && h.DropDownList != null && h.DropDownList.ActiveFilter != null) dropDownFilters.Add(h.DropDownList);
                }
            bool changed = false;
            foreach (Row row in _rows)
            {
                bool hidden = false;
                if (!row.IsNewRow)
                {
                    foreach (IFilteringCell f in filters)
                    {
                        if (f.FilteringCellIndex >= row.Cells.Count) continue;
                        var filterCell = (Cell)f;
                        if (f.Filtering(filterCell.FormattedValue, row.Cells[f.FilteringCellIndex].Value, row.Index)) { hidden = true; break; }
                    }
                    if (!hidden)
                        foreach (HeaderDropDownList list in dropDownFilters)
                            if (!list.Keeps(row)) { hidden = true; break; }
                }
                if (row.Visible == hidden) { row.Visible = !hidden; changed = true; }
            }
            if (!changed) return;
            if (_current != null && _current.Section is Row && !((Row)_current.Section).Visible) CurrentCell = null;
            UpdateScrollBar();
            Invalidate();
        }

        // ---- scrolling ----

        private void InitializeHorizontalScrollBar()
        {
            _hScrollBar = new HScrollBar { Dock = DockStyle.Bottom, Visible = false };
            _hScrollBar.ValueChanged += (s, e) => { EndEdit(); _scrollX = _hScrollBar.Value; Invalidate(); };
            Controls.Add(_hScrollBar);
        }

        private void UpdateHorizontalScrollBar()
        {
            if (_hScrollBar == null) return;
            int width = _template == null ? 0 : _template.Row.Width;
            int view = RowsArea.Width;
            bool show = width > view && ScrollBars != ScrollBars.None && ScrollBars != ScrollBars.Vertical;
            _hScrollBar.Visible = show;
            _hScrollBar.Maximum = Math.Max(0, width);
            _hScrollBar.LargeChange = Math.Max(1, view);
            _hScrollBar.SmallChange = 20;
            int max = show ? Math.Max(0, width - view) : 0;
            if (_scrollX > max) _hScrollBar.Value = _scrollX = max;
        }

        /// <summary>The first row (by index) shown at the top of the rows area.</summary>
        internal int FirstDisplayedRowIndex
        {
            get
            {
                int y = 0;
                foreach (Row row in _rows)
                {
                    if (!row.Visible) continue;
                    if (y + row.Height > _scrollY) return row.Index;
                    y += row.Height;
                }
                return Math.Max(0, _rows.Count - 1);
            }
        }

        private void OnVerticalScrolled()
        {
            int first = FirstDisplayedRowIndex;
            if (first == _lastFirstRow) return;
            ScrollEventType type = first > _lastFirstRow ? ScrollEventType.SmallIncrement : ScrollEventType.SmallDecrement;
            int old = _lastFirstRow;
            _lastFirstRow = first;
            if (Scroll != null) Scroll(this, new ScrollEventArgs(type, old, first, ScrollOrientation.VerticalScroll));
        }

        /// <summary>Scrolls so that the row of the given index is the first shown (as far as the rows reach).</summary>
        internal void ScrollToRow(int rowIndex)
        {
            rowIndex = Math.Max(0, Math.Min(_rows.Count - 1, rowIndex));
            int y = 0;
            for (int i = 0; i < rowIndex; i++) if (_rows[i].Visible) y += _rows[i].Height;
            // Scrolling goes by rows: the last page starts at the first row from which the rest fit.
            int view = RowsArea.Height, rest = 0, lastPageY = 0, top = 0;
            foreach (Row r in _rows) if (r.Visible) top += r.Height;
            lastPageY = top;
            for (int i = _rows.Count - 1; i >= 0; i--)
            {
                if (!_rows[i].Visible) continue;
                if (rest + _rows[i].Height > view) break;
                rest += _rows[i].Height;
                lastPageY -= _rows[i].Height;
            }
            int max = Math.Max(0, Math.Max(_scrollBar.Maximum - _scrollBar.LargeChange, lastPageY));
            y = Math.Max(0, Math.Min(y, Math.Min(max, _scrollBar.Maximum)));
            if (_scrollBar.Value != y) _scrollBar.Value = y;
        }

        private void ScrollRowIntoView(Row row)
        {
            int y = 0;
            foreach (Row r in _rows)
            {
                if (r == row) break;
                if (r.Visible) y += r.Height;
            }
            if (row.Index < FreezeTopRowCount) return;
            int view = RowsArea.Height, frozen = FrozenRowsHeight;
            if (y - frozen < _scrollY) _scrollBar.Value = y - frozen;
            else if (y + row.Height > _scrollY + view)
                _scrollBar.Value = Math.Min(Math.Max(0, _scrollBar.Maximum - _scrollBar.LargeChange), Math.Max(0, y + row.Height - view));
        }

        /// <summary>How many rows fit in the rows area.</summary>
        internal int RowsPerPage
        {
            get { int h = _template == null ? 21 : Math.Max(1, _template.Row.Height); return Math.Max(1, RowsArea.Height / h); }
        }

        // ---- frozen cells ----

        /// <summary>Where a cell of a section drawn at sectionBounds lies, frozen cells held in place.</summary>
        private Rectangle CellBounds(Cell cell, Rectangle sectionBounds)
        {
            return new Rectangle(sectionBounds.X + cell.Location.X + FrozenShift(cell), sectionBounds.Y + cell.Location.Y, cell.Size.Width, cell.Size.Height);
        }

        /// <summary>
        /// How far a cell is moved back from where horizontal scrolling puts it: the cells up to FreezeLeftCellName (or
        /// left of the cell at FreezeLeftCellIndex) stay at the left, those from FreezeRightCellName on at the right edge;
        /// 0 for the others.
        /// </summary>
        private int FrozenShift(Cell cell)
        {
            if (_template == null) return 0;
            Cell left = FindTemplateCell(FreezeLeftCellName), right = FindTemplateCell(FreezeRightCellName);
            CellCollection cells = _template.Row.Cells;
            int leftEdge = left != null ? left.Location.X + left.Size.Width
                : FreezeLeftCellIndex > 0 && FreezeLeftCellIndex < cells.Count ? cells[FreezeLeftCellIndex].Location.X : 0;
            if (cell.Location.X + cell.Size.Width <= leftEdge) return _scrollX;
            if (right != null && cell.Location.X >= right.Location.X)
                return _scrollX - Math.Max(0, _template.Row.Width - RowsArea.Width);
            return 0;
        }

        /// <summary>The height of the rows that FreezeTopRowCount holds at the top.</summary>
        private int FrozenRowsHeight
        {
            get { return _rows.Take(FreezeTopRowCount).Where(r => r.Visible).Sum(r => r.Height); }
        }

        /// <summary>Where a row may show in the pane in use: a frozen row anywhere in its rows area, the others below the frozen rows.</summary>
        private Rectangle RowClip(Row row)
        {
            Rectangle area = RowsArea;
            if (row.Index < FreezeTopRowCount) return area;
            return Rectangle.FromLTRB(area.Left, Math.Min(area.Bottom, area.Top + FrozenRowsHeight), area.Right, area.Bottom);
        }

        private Cell FindTemplateCell(string name)
        {
            if (string.IsNullOrEmpty(name)) return null;
            foreach (Cell c in _template.Row.Cells) if (c.Name == name) return c;
            return null;
        }

        // ---- split viewports ----

        /// <summary>Splits the view at a position of the control: a horizontal line across the rows, or a vertical one. Throws when the grid is too small for it.</summary>
        public void InsertSplit(int position, Orientation orientation)
        {
            int size = orientation == Orientation.Horizontal ? Height : Width;
            if (position <= 0 || position >= size) throw new ArgumentOutOfRangeException("position");
            AddSplit((int)(position / _zoomFactor), orientation);
        }

        /// <summary>Takes away the split line of that index: the bands on both sides become one, at the first one's scroll position.</summary>
        public void RemoveSplit(int index, Orientation orientation)
        {
            UseBands(0, 0);
            List<int> splits = orientation == Orientation.Horizontal ? _splitY : _splitX, scrolls = orientation == Orientation.Horizontal ? _bandScrollY : _bandScrollX;
            if (index >= 0 && index < splits.Count) { splits.RemoveAt(index); scrolls.RemoveAt(index + 1); }
            ActivateBands(0, 0);
        }

        /// <summary>Adds a viewport in both directions: splits the pane of those bands in the middle, across and down.</summary>
        public void AddViewport(int horizontalIndex, int verticalIndex)
        {
            UseBands(horizontalIndex, verticalIndex);
            Rectangle pane = RowsArea;
            AddSplit((pane.Left + pane.Right) / 2, Orientation.Vertical);
            AddSplit((pane.Top + pane.Bottom) / 2, Orientation.Horizontal);
        }

        public int GetHorizontalViewportCount()
        {
            return _splitX.Count + 1;
        }

        public int GetVerticalViewportCount()
        {
            return _splitY.Count + 1;
        }

        /// <summary>Cuts the band at an unzoomed position in two; both halves keep its scroll position. The first pane becomes the active one.</summary>
        private void AddSplit(int at, Orientation orientation)
        {
            UseBands(0, 0);
            List<int> splits = orientation == Orientation.Horizontal ? _splitY : _splitX, scrolls = orientation == Orientation.Horizontal ? _bandScrollY : _bandScrollX;
            int band = splits.Count(s => s <= at);
            splits.Insert(band, at);
            scrolls.Insert(band, scrolls[band]);
            ActivateBands(0, 0);
        }

        /// <summary>Where band i of one direction starts (i = the number of bands: where the last ends), kept between first and last.</summary>
        private static int BandEdge(List<int> splits, int i, int first, int last)
        {
            return i == 0 ? first : i > splits.Count ? last : Math.Max(first, Math.Min(last, splits[i - 1]));
        }

        /// <summary>Makes _scrollX and _scrollY those of the given bands, keeping the ones in use for later.</summary>
        private void UseBands(int bandX, int bandY)
        {
            _bandScrollX[_bandX] = _scrollX;
            _bandScrollY[_bandY] = _scrollY;
            _bandX = bandX;
            _bandY = bandY;
            _scrollX = _bandScrollX[bandX];
            _scrollY = _bandScrollY[bandY];
        }

        /// <summary>Makes the pane of the given bands the one the scroll bars and keys work on.</summary>
        private void ActivateBands(int bandX, int bandY)
        {
            UseBands(bandX, bandY);
            // The bars take this pane's positions first: a new LargeChange would clamp the old pane's and raise ValueChanged.
            _scrollBar.Value = Math.Min(_scrollY, _scrollBar.Maximum);
            _hScrollBar.Value = Math.Min(_scrollX, _hScrollBar.Maximum);
            UpdateScrollBar();
            Invalidate();
        }

        /// <summary>A press in another pane of a split view makes it the active one.</summary>
        private void ActivatePaneAt(Point point)
        {
            int bandX = _splitX.Count(x => x <= point.X), bandY = point.Y < HeadersHeight ? _bandY : _splitY.Count(y => y <= point.Y);
            if (bandX != _bandX || bandY != _bandY) ActivateBands(bandX, bandY);
        }

        /// <summary>The bars between the panes, in SplitStyle's colour and width.</summary>
        private void PaintSplitBars(Graphics g)
        {
            int width = SplitStyle == null ? 4 : Math.Max(1, SplitStyle.Width);
            Size size = LogicalClientSize;
            using (var bar = new SolidBrush(SplitStyle == null || SplitStyle.Color.IsEmpty ? SystemColors.ControlDark : SplitStyle.Color))
            {
                foreach (int x in _splitX) g.FillRectangle(bar, x - width / 2, 0, width, size.Height);
                foreach (int y in _splitY) g.FillRectangle(bar, 0, Math.Max(HeadersHeight, Math.Min(FootersTop, y)) - width / 2, size.Width, width);
            }
        }

        // ---- keys ----

        protected override bool ProcessCmdKey(ref Message msg, Keys keyData)
        {
            var editor = _editingControl as IEditingControl;
            var editingCell = _editingCell as IEditingCell;
            bool editorWants = (editor != null && editor.WantsInputKey(keyData)) || (_editingControl == null && editingCell != null && editingCell.WantsInputKey(keyData));
            if (!editorWants && _current != null && (keyData == Keys.Escape))
            {
                if (IsCurrentCellInEditMode) { Validate(_editingCell, ValidateReasons.CancelEdit); CancelEdit(); }
                else CancelRow();
                return true;
            }
            if (!editorWants && _editingCell != null && editingCell != null && _editingControl == null)
            {
                _current.OnKeyDownInternal(new CellKeyEventArgs(_current, keyData));
            }
            IAction action;
            if (!editorWants && _editingCell != null && keyData == Keys.Enter)
            {
                // Enter ends the edit, then runs the action registered for it, if any.
                if (EndEdit() && _shortcutKeyManager.TryGetAction(keyData, out action)) action.Execute(this);
                return true;
            }
            if (!editorWants && _shortcutKeyManager.TryGetAction(keyData, out action))
            {
                if (!EndEdit()) return true;
                action.Execute(this);
                return true;
            }
            if (editorWants && editingCell != null && _editingControl == null && _current != null)
            {
                _current.OnKeyDownInternal(new CellKeyEventArgs(_current, keyData));
                return true;
            }
            return base.ProcessCmdKey(ref msg, keyData);
        }

        /// <summary>Moves the current cell to the next selectable cell of its row in that direction, or to the row above or below.</summary>
        internal void MoveCurrent(int rowStep, int cellStep)
        {
            Cell cell = _current;
            if (cell == null || !(cell.Section is Row))
            {
                Row first = _rows.FirstOrDefault(r => r.Visible);
                if (first != null) CurrentCellPosition = new CellPosition(first.Index, FirstSelectable(first));
                return;
            }
            var row = (Row)cell.Section;
            if (cellStep != 0)
            {
                for (int i = cell.CellIndex + cellStep; i >= 0 && i < row.Cells.Count; i += cellStep)
                    if (row.Cells[i].Selectable && !(row.Cells[i] is HeaderCell)) { CurrentCellPosition = new CellPosition(row.Index, i); return; }
                return;
            }
            for (int r = row.Index + rowStep; r >= 0 && r < _rows.Count; r += rowStep)
                if (_rows[r].Visible) { CurrentCellPosition = new CellPosition(r, Math.Min(cell.CellIndex, _rows[r].Cells.Count - 1)); return; }
        }

        private static int FirstSelectable(Row row)
        {
            for (int i = 0; i < row.Cells.Count; i++) if (row.Cells[i].Selectable && !(row.Cells[i] is HeaderCell)) return i;
            return 0;
        }

        /// <summary>Esc, Delete and the row of a ListBox view: keys the grid handles when nothing is edited.</summary>
        internal bool HandleGridKey(Keys keyData)
        {
            if (keyData == Keys.Delete && !IsCurrentCellInEditMode && (ViewMode == ViewMode.ListBox || ViewMode == ViewMode.Row || SelectedCells.Count > 1 || _current is RowHeaderCell))
                return DeleteCurrentRow();
            return false;
        }
    }

    public delegate void QuestionEventHandler(object sender, QuestionEventArgs e);

    public partial class CellEditedFormattedValueChangedEventArgs : CellEventArgs
    {
        internal CellEditedFormattedValueChangedEventArgs(Cell cell) : base(cell)
        {
        }
    }

    /// <summary>A cell's place: row index and cell index.</summary>
    public partial struct CellPosition
    {
        private readonly int _rowIndex;
        private readonly int _cellIndex;
        private readonly bool _set;

        public CellPosition(int rowIndex, int cellIndex)
        {
            _rowIndex = rowIndex;
            _cellIndex = cellIndex;
            _set = true;
        }

        public static readonly CellPosition Empty = new CellPosition();

        public int RowIndex { get { return _set ? _rowIndex : -1; } }
        public int CellIndex { get { return _set ? _cellIndex : -1; } }

        public static bool operator ==(CellPosition a, CellPosition b)
        {
            return a._set == b._set && a.RowIndex == b.RowIndex && a.CellIndex == b.CellIndex;
        }

        public static bool operator !=(CellPosition a, CellPosition b)
        {
            return !(a == b);
        }

        public override bool Equals(object obj)
        {
            return obj is CellPosition && this == (CellPosition)obj;
        }

        public override int GetHashCode()
        {
            return RowIndex * 397 ^ CellIndex;
        }

        public override string ToString()
        {
            return "(" + RowIndex + ", " + CellIndex + ")";
        }
    }

    /// <summary>A sort key: the cell, the direction and an optional comparer of the two values.</summary>
    public partial class SortItem
    {
        public SortItem(string cellName, SortOrder sortOrder) : this(cellName, sortOrder, null)
        {
        }

        public SortItem(string cellName, SortOrder sortOrder, IComparer comparer)
        {
            CellName = cellName;
            SortOrder = sortOrder;
            Comparer = comparer;
        }

        public string CellName { get; private set; }
        public SortOrder SortOrder { get; private set; }
        public IComparer Comparer { get; private set; }
    }
}
