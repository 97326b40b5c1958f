// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the drop-down list of a column header (sorting and filtering items).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>
    /// The items a column header's drop-down button shows, acting on the row cell CellName (or CellIndex). A chosen
    /// filter item stays in force (rows it leaves out are hidden) until another item of the list is chosen.
    /// </summary>
    public partial class HeaderDropDownList
    {
        private Collection<HeaderDropDownItem> _items = new Collection<HeaderDropDownItem>();

        public HeaderDropDownList()
        {
            CellIndex = -1;
            DropDownWidth = 150;
        }

        /// <summary>A list for the cell: with showAll "(Show All)", then with autoFilter one item per value.</summary>
        public HeaderDropDownList(string cellName, bool showAll, bool autoFilter) : this()
        {
            CellName = cellName;
            if (showAll) _items.Add(new DropDownShowAllFilterItem());
            if (showAll && autoFilter) _items.Add(new DropDownSeparatorItem());
            if (autoFilter) _items.Add(new DropDownAutoFilterItem());
        }

        public string CellName { get; set; }
        public int CellIndex { get; set; }
        public int DropDownWidth { get; set; }
        public Collection<HeaderDropDownItem> Items { get { return _items; } }

        /// <summary>The grid and header the list was opened from.</summary>
        internal GcMultiRow GcMultiRow { get; set; }
        internal ColumnHeaderCell Header { get; set; }
        /// <summary>The filter item chosen last, or null when all rows show.</summary>
        internal DropDownFilterItem ActiveFilter { get; set; }

        internal HeaderDropDownList Clone()
        {
            var copy = (HeaderDropDownList)MemberwiseClone();
            copy._items = new Collection<HeaderDropDownItem>(_items.ToList());
            copy.ActiveFilter = null;
            return copy;
        }

        /// <summary>The index of the row cell the list acts on.</summary>
        internal int TargetCellIndex(Row row)
        {
            if (!string.IsNullOrEmpty(CellName))
            {
                for (int i = 0; i < row.Cells.Count; i++) if (row.Cells[i].Name == CellName) return i;
                return -1;
            }
            if (CellIndex >= 0) return CellIndex;
            if (Header != null && !string.IsNullOrEmpty(Header.SortCellName))
                for (int i = 0; i < row.Cells.Count; i++) if (row.Cells[i].Name == Header.SortCellName) return i;
            return -1;
        }

        internal object ValueOf(Row row)
        {
            int index = TargetCellIndex(row);
            if (index < 0 || index >= row.Cells.Count) return null;
            object value = row.Cells[index].Value;
            return value is DBNull ? null : value;
        }

        internal bool Keeps(Row row)
        {
            return ActiveFilter == null || ActiveFilter.CheckValue(ValueOf(row));
        }

        /// <summary>The items shown when the list opens: an auto filter item stands for one item per distinct value.</summary>
        internal List<HeaderDropDownItem> ShownItems()
        {
            var shown = new List<HeaderDropDownItem>();
            var texts = new HashSet<string>();
            foreach (HeaderDropDownItem item in _items)
            {
                item.Owner = this;
                var auto = item as DropDownAutoFilterItem;
                if (auto == null) { shown.Add(item); continue; }
                var values = new List<object>();
                foreach (Row row in GcMultiRow.Rows)
                {
                    if (row.IsNewRow) continue;
                    object value = ValueOf(row);
                    if (value != null && !values.Contains(value)) values.Add(value);
                }
                values.Sort(Comparer.Default.Compare);
                foreach (object value in values)
                {
                    var e = new DropDownItemNeededEventArgs(value);
                    auto.RaiseDropDownItemNeeded(e);
                    DropDownFilterItem made = e.DropDownCustomFilterItem;
                    if (made == null && e.Handled) continue;
                    if (made == null) made = new DropDownValueFilterItem(value);
                    made.Owner = this;
                    // Items that show the same text stand for the same rows: one is shown.
                    if (texts.Add(made.Text)) shown.Add(made);
                }
            }
            return shown;
        }
    }

    /// <summary>An item of a header drop-down list.</summary>
    public abstract partial class HeaderDropDownItem
    {
        internal HeaderDropDownList Owner { get; set; }

        public virtual string Text { get; set; }

        /// <summary>Called when the item is chosen.</summary>
        internal virtual void PerformClick()
        {
        }
    }

    public partial class DropDownSeparatorItem : HeaderDropDownItem
    {
    }

    /// <summary>Sorts the rows by the list's cell.</summary>
    public partial class DropDownSortItem : HeaderDropDownItem
    {
        public DropDownSortItem()
        {
            SortOrder = SortOrder.Ascending;
        }

        public SortOrder SortOrder { get; set; }

        public override string Text
        {
            get { return base.Text ?? (SortOrder == SortOrder.Descending ? "Sort Descending" : "Sort Ascending"); }
            set { base.Text = value; }
        }

        internal override void PerformClick()
        {
            GcMultiRow grid = Owner.GcMultiRow;
            Row row = grid.Template == null ? null : grid.Template.Row;
            int index = row == null ? -1 : Owner.TargetCellIndex(row);
            if (index < 0) return;
            grid.Sort(new[] { new SortItem(row.Cells[index].Name, SortOrder) });
            if (Owner.Header != null) Owner.Header.SortGlyphDirection = SortOrder;
        }
    }

    /// <summary>A filter item: choosing it keeps the rows whose value it accepts.</summary>
    public abstract partial class DropDownFilterItem : HeaderDropDownItem
    {
        internal abstract bool CheckValue(object value);

        internal override void PerformClick()
        {
            ApplyFilter();
        }

        internal void ApplyFilter()
        {
            Owner.ActiveFilter = this;
            Owner.GcMultiRow.ApplyFilters();
        }
    }

    /// <summary>Shows every row again.</summary>
    public partial class DropDownShowAllFilterItem : DropDownFilterItem
    {
        public override string Text
        {
            get { return base.Text ?? "(Show All)"; }
            set { base.Text = value; }
        }

        internal override bool CheckValue(object value)
        {
            return true;
        }

        internal override void PerformClick()
        {
            Owner.ActiveFilter = null;
            Owner.GcMultiRow.ApplyFilters();
        }
    }

    /// <summary>Keeps the rows whose value equals its own.</summary>
    internal sealed class DropDownValueFilterItem : DropDownFilterItem
    {
        private readonly object _value;

        public DropDownValueFilterItem(object value)
        {
            _value = value;
        }

        public override string Text
        {
            get { return Convert.ToString(_value, CultureInfo.CurrentCulture); }
            set { }
        }

        internal override bool CheckValue(object value)
        {
            return Equals(value, _value);
        }
    }

    /// <summary>Stands for one filter item per distinct value of the cell; DropDownItemNeeded may supply another item for a value.</summary>
    public partial class DropDownAutoFilterItem : HeaderDropDownItem
    {
        public event EventHandler<DropDownItemNeededEventArgs> DropDownItemNeeded;

        internal void RaiseDropDownItemNeeded(DropDownItemNeededEventArgs e)
        {
            if (DropDownItemNeeded != null) DropDownItemNeeded(this, e);
        }
    }

    public partial class DropDownItemNeededEventArgs : EventArgs
    {
        internal DropDownItemNeededEventArgs(object filterValue)
        {
            FilterValue = filterValue;
        }

        public object FilterValue { get; private set; }
        /// <summary>The item to show for the value in place of the plain one.</summary>
        public DropDownCustomFilterItem DropDownCustomFilterItem { get; set; }
        /// <summary>True with no item: no item is shown for the value.</summary>
        public bool Handled { get; set; }
    }

    /// <summary>A filter item of the program's own: Check says which values stay; OnClick applies the filter.</summary>
    public abstract partial class DropDownCustomFilterItem : DropDownFilterItem
    {
        protected DropDownCustomFilterItem()
        {
        }

        protected DropDownCustomFilterItem(object filterValue)
        {
            FilterValue = filterValue;
        }

        public object FilterValue { get; set; }

        protected abstract bool Check(object value);

        internal override bool CheckValue(object value)
        {
            return Check(value);
        }

        /// <summary>Applies the filter.</summary>
        protected virtual void OnClick(EventArgs e)
        {
            ApplyFilter();
        }

        internal override void PerformClick()
        {
            OnClick(EventArgs.Empty);
        }
    }

    public partial class GcMultiRow
    {
        private ContextMenuStrip _dropDownMenu;

        /// <summary>The drop-down list shown now, or null.</summary>
        internal ContextMenuStrip DropDownMenu { get { return _dropDownMenu; } }

        /// <summary>A press on a column header: its drop-down button opens the list; otherwise an Automatic header sorts. CellClick follows.</summary>
        private void OnHeaderMouseDown(HeaderCell cell, CellMouseEventArgs e)
        {
            var header = cell as ColumnHeaderCell;
            if (header != null && header.DropDownList != null && e.Location.X >= header.Size.Width - ColumnHeaderCell.DropDownButtonWidth)
                ShowHeaderDropDown(header);
            else if (header != null && header.SortMode == SortMode.Automatic)
                SortByHeader(header);
            Invalidate();
        }

        /// <summary>Opens the header's drop-down list under it.</summary>
        internal void ShowHeaderDropDown(ColumnHeaderCell header)
        {
            HeaderDropDownList list = header.DropDownList;
            list.GcMultiRow = this;
            list.Header = header;
            if (_dropDownMenu != null) _dropDownMenu.Dispose();
            _dropDownMenu = new ContextMenuStrip { MinimumSize = new System.Drawing.Size(list.DropDownWidth, 0) };
            foreach (HeaderDropDownItem item in list.ShownItems())
            {
                if (item is DropDownSeparatorItem) { _dropDownMenu.Items.Add(new ToolStripSeparator()); continue; }
                HeaderDropDownItem chosen = item;
                var menuItem = new ToolStripMenuItem(item.Text) { Tag = item, Checked = item == list.ActiveFilter };
                menuItem.Click += (s, e) => chosen.PerformClick();
                _dropDownMenu.Items.Add(menuItem);
            }
            System.Drawing.Rectangle r = GetCellDisplayRectangle(header);
            _dropDownMenu.Show(this, new System.Drawing.Point((int)(r.Left * _zoomFactor), (int)(r.Bottom * _zoomFactor)));
        }
    }
}
