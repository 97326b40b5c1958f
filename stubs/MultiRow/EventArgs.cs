// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the event arguments part 010 handles.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>Where a cell event happened: a row (Scope Row, RowIndex) or a header/footer section (SectionIndex).</summary>
    public partial class CellEventArgs
    {
        public CellEventArgs(int rowIndex, int cellIndex, string cellName, CellScope scope, int sectionIndex) : this(rowIndex, cellName)
        {
            CellIndex = cellIndex;
            Scope = scope;
            SectionIndex = sectionIndex;
        }

        internal CellEventArgs(Cell cell) : this(cell.RowIndex, cell.CellIndex, cell.Name, ScopeOf(cell), SectionIndexOf(cell))
        {
        }

        public int CellIndex { get; private set; }
        public CellScope Scope { get; private set; }
        public int SectionIndex { get; private set; }

        internal static CellScope ScopeOf(Cell cell)
        {
            return cell.Section is Row ? CellScope.Row : cell.Section is ColumnFooterSection ? CellScope.ColumnFooter : CellScope.ColumnHeader;
        }

        internal static int SectionIndexOf(Cell cell)
        {
            GcMultiRow grid = cell.GcMultiRow;
            if (grid == null || cell.Section is Row) return cell.RowIndex;
            var header = cell.Section as ColumnHeaderSection;
            if (header != null) return grid.ColumnHeaders.IndexOf(header);
            var footer = cell.Section as ColumnFooterSection;
            return footer != null ? grid.ColumnFooters.IndexOf(footer) : -1;
        }
    }

    public partial class CellFormattingEventArgs : CellEventArgs
    {
        internal CellFormattingEventArgs(Cell cell, object value, CellStyle style) : base(cell)
        {
            Value = value;
            CellStyle = style;
        }

        public object Value { get; set; }
        public CellStyle CellStyle { get; set; }
        /// <summary>True when the handler has turned Value into the text to show.</summary>
        public bool FormattingApplied { get; set; }
    }

    public partial class CellParsingEventArgs : CellEventArgs
    {
        internal CellParsingEventArgs(Cell cell, object value) : base(cell)
        {
            Value = value;
        }

        public object Value { get; set; }
        /// <summary>True when the handler has turned Value into the value to store.</summary>
        public bool ParsingApplied { get; set; }
    }

    public partial class CellPaintingEventArgs : CellEventArgs
    {
        private readonly GcMultiRow _grid;
        private readonly Cell _cell;

        internal CellPaintingEventArgs(Cell cell, Graphics graphics, Rectangle bounds, CellStyle style, object value, object formattedValue) : base(cell)
        {
            _grid = cell.GcMultiRow;
            _cell = cell;
            Graphics = graphics;
            CellBounds = bounds;
            CellStyle = style;
            // formattedValue is dropped in this stub, so these arguments carry no FormattedValue,
            // unlike MultiRow, whose cell painting arguments expose it.
            Value = value;
        }

        public Graphics Graphics { get; private set; }
        public Rectangle CellBounds { get; private set; }
        public CellStyle CellStyle { get; private set; }
        public object Value { get; private set; }
        public float ZoomFactor { get { return _grid == null ? 1f : _grid.ZoomFactor; } }
        /// <summary>True when the handler has painted the cell itself; the grid then paints nothing of it.</summary>
        public bool Handled { get; set; }

        /// <summary>
        /// clipBounds is ignored in this stub, and the whole cell background is painted, unlike
        /// MultiRow, which paints only within the given clip bounds.
        /// </summary>
        public void PaintBackground(Rectangle clipBounds)
        {
            _grid.PaintCellBackground(Graphics, _cell, CellBounds, CellStyle);
        }

        /// <summary>
        /// clipBounds is ignored here too, and the whole border is drawn, unlike MultiRow, which
        /// limits painting to those bounds.
        /// </summary>
        public void PaintBorder(Rectangle clipBounds)
        {
            _grid.PaintCellBorder(Graphics, _cell, CellBounds, CellStyle);
        }

    }

    public partial class CellKeyEventArgs : CellEventArgs
    {
        internal CellKeyEventArgs(Cell cell, Keys keyData) : base(cell)
        {
            KeyData = keyData;
        }

        public Keys KeyData { get; private set; }
    }

    /// <summary>A mouse event on a cell; Location is relative to the cell's top-left corner.</summary>
    public partial class CellMouseEventArgs : CellEventArgs
    {
        internal CellMouseEventArgs(Cell cell, MouseButtons button, int clicks, Point location) : base(cell)
        {
            Button = button;
            Clicks = clicks;
            Location = location;
        }

        public MouseButtons Button { get; private set; }
        public int Clicks { get; private set; }
        public Point Location { get; private set; }
    }

    public partial class CellValueEventArgs : CellEventArgs
    {
        internal CellValueEventArgs(Cell cell, object value) : base(cell)
        {
            Value = value;
        }

        public object Value { get; set; }
    }

    public partial class RowEventArgs : EventArgs
    {
        public RowEventArgs(Row row)
        {
            Row = row;
        }

        public Row Row { get; private set; }
    }

    public partial class SortCompareEventArgs : EventArgs
    {
        internal SortCompareEventArgs(int cellIndex, string cellName, int rowIndex1, int rowIndex2)
        {
            CellIndex = cellIndex;
            RowIndex1 = rowIndex1;
            RowIndex2 = rowIndex2;
        }

        public int CellIndex { get; private set; }
        public int RowIndex1 { get; private set; }
        public int RowIndex2 { get; private set; }
        public int SortResult { get; set; }
        /// <summary>True when the handler has set SortResult.</summary>
        public bool Handled { get; set; }
    }

    public partial class MultiRowBindingCompleteEventArgs : EventArgs
    {
        public MultiRowBindingCompleteEventArgs(ListChangedType listChangedType)
        {
            ListChangedType = listChangedType;
        }

        public ListChangedType ListChangedType { get; private set; }
    }

    public partial class RowsAddedEventArgs : EventArgs
    {
        /// <summary>
        /// Both arguments are dropped in this stub, so the event carries no RowIndex or RowCount,
        /// unlike MultiRow, whose RowsAddedEventArgs exposes them.
        /// </summary>
        public RowsAddedEventArgs(int rowIndex, int rowCount)
        {
        }
    }

    public partial class RowsRemovedEventArgs : EventArgs
    {
        /// <summary>
        /// Both arguments are dropped in this stub, so the event carries no RowIndex or RowCount,
        /// unlike MultiRow, whose RowsRemovedEventArgs exposes them.
        /// </summary>
        public RowsRemovedEventArgs(int rowIndex, int rowCount)
        {
        }
    }
}
