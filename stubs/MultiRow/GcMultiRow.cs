// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the grid control.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>
    /// Shows a Template: its column header sections at the top, one row per item of DataSource (then the new
    /// row) in a scrolling band, its column footer sections at the bottom. Sections and rows are the grid's own
    /// clones of the template's; bound cells read and write the data item's field named by their DataField.
    /// </summary>
    public partial class GcMultiRow : Control
    {
        private Template _template;
        private object _dataSource;
        private IList _list;
        private PropertyDescriptorCollection _fields;
        private bool _addingItem;
        private bool _allowUserToAddRows = true; // the new row is shown after the data rows
        private readonly ColumnHeaderSectionCollection _columnHeaders = new ColumnHeaderSectionCollection();
        private readonly ColumnFooterSectionCollection _columnFooters = new ColumnFooterSectionCollection();
        private readonly RowCollection _rows = new RowCollection();
        private readonly VScrollBar _scrollBar = new VScrollBar { Dock = DockStyle.Right, Visible = false };
        private int _scrollY;

        public GcMultiRow()
        {
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw
                | ControlStyles.Selectable | ControlStyles.UserPaint, true);
            BackColor = SystemColors.AppWorkspace;
            _scrollBar.ValueChanged += (s, e) => { EndEdit(); _scrollY = _scrollBar.Value; Invalidate(); OnVerticalScrolled(); };
            Controls.Add(_scrollBar);
            InitializeHorizontalScrollBar();
            MouseDown += (s, e) => ActivatePaneAt(ToLogical(e.Location));
        }

        public Template Template
        {
            get { return _template; }
            set
            {
                CancelEdit();
                var saved = SaveUnboundValues();
                _template = value;
                _columnHeaders.Clear();
                _columnFooters.Clear();
                if (value != null)
                {
                    foreach (ColumnHeaderSection section in value.ColumnHeaders) _columnHeaders.Add(Adopt((ColumnHeaderSection)section.Clone()));
                    foreach (ColumnFooterSection section in value.ColumnFooters) _columnFooters.Add(Adopt((ColumnFooterSection)section.Clone()));
                }
                RebuildRows();
                RestoreUnboundValues(saved);
            }
        }

        /// <summary>A DataTable, DataView or list; its items become the rows.</summary>
        public object DataSource
        {
            get { return _dataSource; }
            set
            {
                var oldBindingList = _list as IBindingList;
                if (oldBindingList != null) oldBindingList.ListChanged -= OnListChanged;
                _dataSource = value;
                _list = value == null ? null : ListBindingHelper.GetList(value) as IList;
                _fields = _list == null ? null : ListBindingHelper.GetListItemProperties(_list);
                var bindingList = _list as IBindingList;
                if (bindingList != null) bindingList.ListChanged += OnListChanged;
                RebuildRows();
                OnDataSourceChanged(EventArgs.Empty);
                if (_list != null) OnDataBindingComplete(new MultiRowBindingCompleteEventArgs(ListChangedType.Reset));
            }
        }

        /// <summary>The grid's own copies of the template's column header sections.</summary>
        public ColumnHeaderSectionCollection ColumnHeaders { get { return _columnHeaders; } }
        public ColumnFooterSectionCollection ColumnFooters { get { return _columnFooters; } }
        public RowCollection Rows { get { return _rows; } }

        /// <summary>Shift+click selects the cells from the current cell to the clicked one.</summary>
        public bool AllowUserToShiftSelect { get; set; }
        /// <summary>Ctrl+click on a selected cell deselects it.</summary>
        public bool AllowUserToReverseSelect { get; set; }

        private T Adopt<T>(T section) where T : Section
        {
            section.GcMultiRow = this;
            return section;
        }

        private void RebuildRows()
        {
            CancelEdit();
            _current = _anchor = null;
            _rows.List.Clear();
            if (_template != null)
            {
                if (_list != null)
                    foreach (object item in _list) AddRow(item);
                else
                    for (int i = 0; i < _unboundRowCount; i++) AddRow(null).IsNewRow = false;
                if (_allowUserToAddRows) AddRow(null);
            }
            ApplyFilters();
            UpdateScrollBar();
            Invalidate();
        }

        private Row AddRow(object item)
        {
            var row = Adopt((Row)_template.Row.Clone());
            row.Index = _rows.Count;
            row.DataBoundItem = item;
            row.IsNewRow = item == null;
            row.Fields = _fields;
            _rows.List.Add(row);
            return row;
        }

        /// <summary>A value given to the new row: adds an item to the list for it (with the row's other typed values) and a new row after it.</summary>
        internal void AddItemFor(Row row)
        {
            var bindingList = _list as IBindingList;
            if (bindingList == null || !bindingList.AllowNew) throw new InvalidOperationException("The data source takes no new rows.");
            _addingItem = true;
            try
            {
                object item = bindingList.AddNew();
                row.DataBoundItem = item;
                row.IsNewRow = false;
                foreach (Cell cell in row.Cells)
                {
                    if (row.HasField(cell.DataField) && cell.PendingValue != null)
                    {
                        _fields.Find(cell.DataField, false).SetValue(item, cell.PendingValue);
                        cell.PendingValue = null;
                    }
                }
                var editable = item as IEditableObject;
                if (editable != null) editable.EndEdit();
                if (_allowUserToAddRows) AddRow(null);
            }
            finally
            {
                _addingItem = false;
            }
            UpdateScrollBar();
        }

        private void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (_addingItem) return;
            if (e.ListChangedType == ListChangedType.ItemChanged) Invalidate();
            else RebuildRows();
            OnDataBindingComplete(new MultiRowBindingCompleteEventArgs(e.ListChangedType));
        }

        internal void OnCellValueChanged(Cell cell)
        {
            if (cell is IFilteringCell && !(cell.Section is Row)) ApplyFilters();
            cell.Validate();
            // Unbound, a value given to the new row makes it a row of the grid, and a new row follows it.
            var row = cell.Section as Row;
            if (row != null && row.IsNewRow && _list == null && _rows.Contains(row))
            {
                row.IsNewRow = false;
                _unboundRowCount++;
                AddRow(null);
                UpdateScrollBar();
            }
            Invalidate();
        }

        // Layout: header sections from the top, footer sections from the bottom, rows between, scrolled.
        private int HeadersHeight { get { int h = 0; foreach (Section s in _columnHeaders) h += s.Height; return h; } }
        private int FootersHeight { get { int h = 0; foreach (Section s in _columnFooters) h += s.Height; return h; } }
        private int FootersTop { get { return Math.Max(HeadersHeight, LogicalClientSize.Height - FootersHeight); } }

        /// <summary>The rows area of the pane whose bands are in use (all of it when the view is not split).</summary>
        private Rectangle RowsArea
        {
            get
            {
                int top = HeadersHeight, width = LogicalClientSize.Width;
                return Rectangle.FromLTRB(BandEdge(_splitX, _bandX, 0, width), BandEdge(_splitY, _bandY, top, FootersTop),
                    BandEdge(_splitX, _bandX + 1, 0, width), BandEdge(_splitY, _bandY + 1, top, FootersTop));
            }
        }

        /// <summary>Every section with its bounds on screen in the pane in use (rows may lie outside RowsArea; the first FreezeTopRowCount rows don't scroll).</summary>
        private IEnumerable<KeyValuePair<Section, Rectangle>> SectionBounds()
        {
            int x = RowsArea.Left - _scrollX, y = 0;
            foreach (Section s in _columnHeaders)
            {
                yield return new KeyValuePair<Section, Rectangle>(s, new Rectangle(x, y, s.Width, s.Height));
                y += s.Height;
            }
            y = RowsArea.Top;
            foreach (Row row in _rows)
            {
                if (!row.Visible) continue;
                yield return new KeyValuePair<Section, Rectangle>(row, new Rectangle(x, row.Index < FreezeTopRowCount ? y : y - _scrollY, row.Width, row.Height));
                y += row.Height;
            }
            y = FootersTop;
            foreach (Section s in _columnFooters)
            {
                yield return new KeyValuePair<Section, Rectangle>(s, new Rectangle(x, y, s.Width, s.Height));
                y += s.Height;
            }
        }

        /// <summary>Where a cell of the grid is drawn; empty for a cell the grid doesn't hold.</summary>
        internal Rectangle GetCellDisplayRectangle(Cell cell)
        {
            foreach (var pair in SectionBounds())
                if (pair.Key == cell.Section)
                    return CellBounds(cell, pair.Value);
            return Rectangle.Empty;
        }

        /// <summary>The cell at a point of the control (the last one drawn where cells overlap), or null.</summary>
        private Cell HitTest(Point point)
        {
            foreach (var pair in SectionBounds())
            {
                if (point.Y < pair.Value.Top || point.Y >= pair.Value.Bottom || (pair.Key is Row && !RowClip((Row)pair.Key).Contains(point))) continue;
                // Frozen cells lie over the others.
                for (int pass = 0; pass < 2; pass++)
                    for (int i = pair.Key.Cells.Count - 1; i >= 0; i--)
                    {
                        Cell cell = pair.Key.Cells[i];
                        if ((FrozenShift(cell) != 0) == (pass == 0) && CellBounds(cell, pair.Value).Contains(point)) return cell;
                    }
            }
            return null;
        }

        private void UpdateScrollBar()
        {
            int total = 0;
            foreach (Row row in _rows) if (row.Visible) total += row.Height;
            int view = RowsArea.Height;
            _scrollBar.Visible = total > view && (ScrollBars == ScrollBars.Vertical || ScrollBars == ScrollBars.Both);
            _scrollBar.Maximum = Math.Max(0, total);
            _scrollBar.LargeChange = Math.Max(1, view);
            // A step is a row, or a line of text where a row is taller than the view.
            _scrollBar.SmallChange = _template == null ? 20 : Math.Max(1, _template.Row.Height > view ? Font.Height : _template.Row.Height);
            int max = Math.Max(0, total - view);
            if (_scrollY > max) _scrollBar.Value = _scrollY = max;
            UpdateHorizontalScrollBar();
        }

        protected override void OnResize(EventArgs e)
        {
            base.OnResize(e);
            UpdateScrollBar();
        }

        protected override void OnMouseWheel(MouseEventArgs e)
        {
            base.OnMouseWheel(e);
            if ((ModifierKeys & Keys.Control) != 0) { if (AllowUserToZoom) ZoomFactor = Math.Max(0.1f, Math.Min(4f, ZoomFactor + Math.Sign(e.Delta) * 0.1f)); return; }
            if (!_scrollBar.Visible) return;
            int max = Math.Max(0, _scrollBar.Maximum - _scrollBar.LargeChange);
            _scrollBar.Value = Math.Max(0, Math.Min(max, _scrollBar.Value - Math.Sign(e.Delta) * 3 * _scrollBar.SmallChange));
        }
    }
}
