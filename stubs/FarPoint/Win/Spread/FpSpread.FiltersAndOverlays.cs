// Stand-in for an outside library (FarPoint.* grid) that can't be had: more of the grid control (settings, selection by mouse, auto-filter menus, sheet tabs, frozen bands, notes, shapes, sparklines, PDF printing).
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    public enum TabStripPolicy { AsNeeded = 0, Never = 1 }

    public enum ScrollBarTrackPolicy { Off = 0, Both = 1 }

    public delegate void PrintMessageBoxEventHandler(object sender, PrintMessageBoxEventArgs e);

    /// <summary>Printing begins (BeginPrinting true) or has ended (false).</summary>
    public partial class PrintMessageBoxEventArgs : EventArgs
    {
        public PrintMessageBoxEventArgs(bool beginPrinting) { BeginPrinting = beginPrinting; }
        public bool BeginPrinting { get; private set; }
    }

    public partial class FpSpread
    {
        public bool AllowSheetMove { get; set; }
        public bool TabStripInsertTab { get; set; }
        public ScrollBarTrackPolicy ScrollBarTrackPolicy { get; set; }

        TabStripPolicy tabStripPolicy;
        public TabStripPolicy TabStripPolicy { get { return tabStripPolicy; } set { tabStripPolicy = value; Invalidate(); } }

        readonly NamedStyleCollection namedStyles = new NamedStyleCollection();
        /// <summary>Styles every sheet of the grid can name.</summary>
        public NamedStyleCollection NamedStyles { get { return namedStyles; } }

        public event PrintMessageBoxEventHandler PrintMessageBox;
        internal event EventHandler ActiveCellChanged;
        internal event EventHandler ActiveSheetChanged;

        /// <summary>
        /// This stub ignores both arguments. In the library, the EventArgs go to the editor, and
        /// selectAll true selects all of the editor's text once it opens.
        /// </summary>
        public bool StartCellEditing(EventArgs e, bool selectAll) { return StartCellEditing(); }

        internal void OnActiveCellMoved(SheetView sheet)
        {
            var h = ActiveCellChanged;
            if (h != null && sheet == ActiveSheet) h(this, EventArgs.Empty);
        }

        void OnActiveSheetChanged()
        {
            var h = ActiveSheetChanged; if (h != null) h(this, EventArgs.Empty);
        }

        /// <summary>A cell editor's text starting with "=" sets the cell's formula (with AllowUserFormulas); any other text replaces a formula.</summary>
        bool StoreUserFormula(SheetView s, int row, int column, string text)
        {
            if (AllowUserFormulas && text != null && text.StartsWith("=") && text.Length > 1)
            {
                try { s.Cells[row, column].Formula = text.Substring(1); }
                catch (FormatException) { s.Cells[row, column].Formula = null; s.SetValue(row, column, "#NAME?"); }   // a formula that can't be read shows the error value, as an unknown name does
                return true;
            }
            var info = s.CellInfo(row, column, false);
            if (info != null) info.Formula = null;
            return false;
        }

        #region printing

        /// <summary>Printing of a sheet (to its PDF file with PrintToPdf); PrintMessageBox tells the start and the end.</summary>
        void PrintPages(SheetView sheet)
        {
            var h = PrintMessageBox;
            if (h != null) h(this, new PrintMessageBoxEventArgs(true));
            PrintTo(sheet);
            if (h != null) h(this, new PrintMessageBoxEventArgs(false));
        }

        #endregion

        #region mouse

        const int TabHeight = 20, GadgetSize = 14, FilterBarHeight = 20;
        int anchorRow = -2, anchorColumn = -2;
        ContextMenuStrip filterMenu;

        int BarHeight(SheetView s) { return s.AutoFilterMode == AutoFilterMode.FilterBar && s.FilterColumns.Count > 0 ? FilterBarHeight : 0; }

        bool TabsShown { get { return tabStripPolicy == TabStripPolicy.AsNeeded && sheets.Count > 1; } }

        Rectangle TabRectangle(int index)
        {
            int bottom = ClientSize.Height - (hScroll.Visible ? hScroll.Height : 0);
            return new Rectangle(2 + index * 90, bottom - TabHeight, 88, TabHeight);
        }

        /// <summary>Where a column starts: leading frozen columns at the left, trailing ones at the right (or right after the columns before them), the others where the scrolling puts them (left of the view when scrolled past).</summary>
        int ColumnX(SheetView s, int column)
        {
            int rw = RowHeaderWidth(s), t = s.ColumnCount - s.FrozenTrailingColumnCount;
            if (column < s.FrozenColumnCount) return rw + ColumnsWidth(s, 0, column);
            if (column >= t) return Math.Min(ViewSize.Width - ColumnsWidth(s, t, s.ColumnCount), rw + ColumnsWidth(s, leftColumn, t)) + ColumnsWidth(s, t, column);
            return rw + ColumnsWidth(s, leftColumn, column) - ColumnsWidth(s, column, leftColumn);
        }

        /// <summary>Where a row starts, as ColumnX says for columns.</summary>
        int RowY(SheetView s, int row)
        {
            int hh = HeaderHeight(s), t = s.RowCount - s.FrozenTrailingRowCount;
            if (row < s.FrozenRowCount) return hh + RowsHeight(s, 0, row);
            if (row >= t) return Math.Min(ViewSize.Height - (TabsShown ? TabHeight : 0) - RowsHeight(s, t, s.RowCount), hh + RowsHeight(s, topRow, t)) + RowsHeight(s, t, row);
            return hh + RowsHeight(s, topRow, row) - RowsHeight(s, row, topRow);
        }

        /// <summary>True when a row that scrolls is scrolled off the top or lies under the leading frozen rows, or lies (even in part) under the trailing ones or past them.</summary>
        bool RowCovered(SheetView s, int row) { int t = s.RowCount - s.FrozenTrailingRowCount; return row >= s.FrozenRowCount && row < t && (RowY(s, row) < HeaderHeight(s) + RowsHeight(s, 0, s.FrozenRowCount) || (t < s.RowCount && RowY(s, row) + RowsHeight(s, row, row + 1) > RowY(s, t))); }

        bool ColumnCovered(SheetView s, int column) { int t = s.ColumnCount - s.FrozenTrailingColumnCount; return column >= s.FrozenColumnCount && column < t && (ColumnX(s, column) < RowHeaderWidth(s) + ColumnsWidth(s, 0, s.FrozenColumnCount) || (t < s.ColumnCount && ColumnX(s, column) + ColumnsWidth(s, column, column + 1) > ColumnX(s, t))); }

        /// <summary>The rows that show, in the order they are painted, a later one over an earlier: the scrolled ones, then the leading and the trailing frozen ones.</summary>
        IEnumerable<int> ShownRows(SheetView s)
        {
            int t = s.RowCount - s.FrozenTrailingRowCount;
            for (int r = topRow, y = HeaderHeight(s); r < t && y < ViewSize.Height; y += RowsHeight(s, r, r + 1), r++) yield return r;
            for (int r = 0; r < s.FrozenRowCount; r++) yield return r;
            for (int r = t; r < s.RowCount; r++) yield return r;
        }

        IEnumerable<int> ShownColumns(SheetView s)
        {
            int t = s.ColumnCount - s.FrozenTrailingColumnCount;
            for (int c = leftColumn, x = RowHeaderWidth(s); c < t && x < ViewSize.Width; x += ColumnsWidth(s, c, c + 1), c++) yield return c;
            for (int c = 0; c < s.FrozenColumnCount; c++) yield return c;
            for (int c = t; c < s.ColumnCount; c++) yield return c;
        }

        /// <summary>Where a column's filter is opened: its header button, or its cell in the filter bar; empty when it has none.</summary>
        Rectangle FilterTarget(SheetView s, int column)
        {
            if (!s.Columns[column].AllowAutoFilter || !s.ColumnVisible(column) || column < leftColumn) return Rectangle.Empty;
            int x = ColumnX(s, column), w = (int)s.ColumnWidth(column), hh = HeaderHeight(s);
            if (s.AutoFilterMode == AutoFilterMode.FilterBar) return new Rectangle(x, hh - FilterBarHeight, w, FilterBarHeight);
            return new Rectangle(x + w - GadgetSize - 2, hh - GadgetSize - 3, GadgetSize, GadgetSize);
        }

        /// <summary>Runs before the grid's own handling of a press: sheet tabs, filter buttons and selecting. True when the press is used up.</summary>
        bool MouseDownExtra(MouseEventArgs e, int row, int column)
        {
            var s = ActiveSheet;
            var z = Zoom;
            var p = new Point((int)(e.X / z), (int)(e.Y / z));
            if (TabsShown)
                for (int i = 0; i < sheets.Count; i++)
                    if (TabRectangle(i).Contains(e.Location)) { ActiveSheetIndex = i; return true; }
            if (row == -1 && column >= 0 && FilterTarget(s, column).Contains(p))
            {
                ShowFilterMenu(s, column, e.Location);
                return true;
            }
            if (e.Button != MouseButtons.Left || row < -1 || column < -1) return false;
            bool add = (ModifierKeys & Keys.Control) != 0 && s.SelectionPolicy == SelectionPolicy.MultiRange;
            if (!add) s.ClearSelection();
            if (row == -1 && column == -1) { s.AddSelection(-1, -1, -1, -1); anchorRow = anchorColumn = -2; }
            else if (row == -1) { s.AddSelection(-1, column, -1, 1); anchorRow = -1; anchorColumn = column; }
            else if (column == -1) { s.AddSelection(row, -1, 1, -1); anchorRow = row; anchorColumn = -1; }
            else if ((ModifierKeys & Keys.Shift) != 0)
            {
                anchorRow = s.ActiveRowIndex; anchorColumn = s.ActiveColumnIndex;
                s.AddSelection(Math.Min(row, anchorRow), Math.Min(column, anchorColumn), Math.Abs(row - anchorRow) + 1, Math.Abs(column - anchorColumn) + 1);
                return true;
            }
            else { s.AddSelection(row, column, 1, 1); anchorRow = row; anchorColumn = column; }
            return false;
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            var s = ActiveSheet;
            int row, column;
            if (s == null || e.Button != MouseButtons.Left || anchorRow < -1 || anchorColumn < -1
                || !HitTest(e.Location, out row, out column)) return;
            if (anchorRow == -1) { if (column >= 0) s.ExtendSelection(-1, Math.Min(column, anchorColumn), -1, Math.Abs(column - anchorColumn) + 1); return; }
            if (anchorColumn == -1) { if (row >= 0) s.ExtendSelection(Math.Min(row, anchorRow), -1, Math.Abs(row - anchorRow) + 1, -1); return; }
            if (row < 0 || column < 0) return;
            s.ExtendSelection(Math.Min(row, anchorRow), Math.Min(column, anchorColumn), Math.Abs(row - anchorRow) + 1, Math.Abs(column - anchorColumn) + 1);
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            base.OnMouseUp(e);
            if (anchorRow == -1 && anchorColumn >= 0 && e.Button == MouseButtons.Left) DropOnGroupBar(e.Location, anchorColumn);
            anchorRow = anchorColumn = -2;
        }

        /// <summary>The filter list of a column: (All) and each of its texts; the enhanced menu adds sorting.</summary>
        void ShowFilterMenu(SheetView s, int column, Point location)
        {
            if (filterMenu != null) filterMenu.Dispose();
            filterMenu = new ContextMenuStrip();
            if (s.AutoFilterMode == AutoFilterMode.EnhancedContextMenu)
            {
                filterMenu.Items.Add("Sort Ascending", null, (o, a) => s.SortRows(column, true));
                filterMenu.Items.Add("Sort Descending", null, (o, a) => s.SortRows(column, false));
                filterMenu.Items.Add(new ToolStripSeparator());
            }
            var current = s.FilterOf(column);
            var all = new ToolStripMenuItem("(All)", null, (o, a) => s.AutoFilterColumn(column, null)) { Checked = current == null };
            filterMenu.Items.Add(all);
            foreach (var text in s.FilterValues(column))
            {
                var value = text;
                filterMenu.Items.Add(new ToolStripMenuItem(value.Length == 0 ? "(Blanks)" : value, null, (o, a) => s.AutoFilterColumn(column, value)) { Checked = value == current });
            }
            filterMenu.Show(this, location);
        }

        #endregion

        #region painting

        /// <summary>Paints what lies over the cells: frozen bands, sparklines, selections, notes, shapes, filter buttons and sheet tabs.</summary>
        void PaintExtra(Graphics g, SheetView s, Pen gridPen, Pen vGridPen)
        {
            if (AllowCellOverflow) PaintOverflow(g, s);
            PaintFrozen(g, s, gridPen, vGridPen);
            if (s.SparklineContainer.Count > 0) s.SparklineContainer.Paint(g, (r, c) => CellRectangle(s, r, c));
            using (var b = new SolidBrush(Color.FromArgb(50, SystemColors.Highlight)))
                foreach (var sel in s.GetSelections())
                {
                    var rect = RangeRectangle(s, sel);
                    if (!rect.IsEmpty) g.FillRectangle(b, rect);
                }
            foreach (var kv in s.Notes)
            {
                var note = kv.Value;
                if (string.IsNullOrEmpty(note.Text)) continue;
                var cell = CellRectangle(s, (int)(kv.Key >> 20), (int)(kv.Key & 0xFFFFF));
                if (cell.IsEmpty) continue;
                g.FillPolygon(Brushes.Red, new[] { new Point(cell.Right - 6, cell.Top), new Point(cell.Right, cell.Top), new Point(cell.Right, cell.Top + 6) });
                if (note.Style != NoteStyle.StickyNote) continue;
                var box = new Rectangle(cell.Right + note.Bounds.X, cell.Top + note.Bounds.Y, note.Bounds.Width, note.Bounds.Height);
                g.FillRectangle(Brushes.LightYellow, box);
                g.DrawRectangle(Pens.Black, box.X, box.Y, box.Width - 1, box.Height - 1);
                g.DrawString(note.Text, Font, Brushes.Black, new RectangleF(box.X + 2, box.Y + 2, box.Width - 4, box.Height - 4));
            }
            int dx = RowHeaderWidth(s), dy = HeaderHeight(s);
            for (int c = 0; c < leftColumn; c++) if (s.ColumnVisible(c)) dx -= (int)s.ColumnWidth(c);
            for (int r = 0; r < topRow; r++) if (s.RowVisible(r)) dy -= (int)s.RowHeight(SheetView.Area.Cells, r);
            var clip = g.Save();
            g.IntersectClip(new Rectangle(RowHeaderWidth(s), HeaderHeight(s), ViewSize.Width, ViewSize.Height));   // shapes show over the cells only
            foreach (var shape in s.Shapes)
            {
                var b = shape.Bounds;
                shape.Paint(g, new Rectangle(b.X + dx, b.Y + dy, b.Width, b.Height));
            }
            g.Restore(clip);
            for (int c = leftColumn; c < s.ColumnCount; c++)
            {
                var target = FilterTarget(s, c);
                if (target.IsEmpty) continue;
                bool on = s.FilterOf(c) != null;
                g.FillRectangle(on ? Brushes.LightSteelBlue : SystemBrushes.Control, target);
                g.DrawRectangle(SystemPens.ControlDark, target.X, target.Y, target.Width - 1, target.Height - 1);
                if (s.AutoFilterMode == AutoFilterMode.FilterBar)
                    g.DrawString(s.FilterOf(c) ?? "", Font, SystemBrushes.ControlText, target.X + 2, target.Y + 3);
                int ax = target.Right - 11, ay = target.Top + target.Height / 2 - 2;
                g.FillPolygon(SystemBrushes.ControlText, new[] { new Point(ax, ay), new Point(ax + 7, ay), new Point(ax + 3, ay + 4) });
            }
            if (TabsShown)
            {
                var state = g.Save();
                g.ResetTransform();
                for (int i = 0; i < sheets.Count; i++)
                {
                    var t = TabRectangle(i);
                    g.FillRectangle(i == activeSheetIndex ? Brushes.White : SystemBrushes.Control, t);
                    g.DrawRectangle(SystemPens.ControlDark, t.X, t.Y, t.Width - 1, t.Height - 1);
                    TextRenderer.DrawText(g, sheets[i].SheetName, Font, t, SystemColors.ControlText, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
                }
                g.Restore(state);
            }
        }

        /// <summary>Left-aligned text too wide for its cell runs on over the empty cells to its right, drawn once over them and the cell.</summary>
        void PaintOverflow(Graphics g, SheetView s)
        {
            var view = ViewSize;
            int y = HeaderHeight(s);
            for (int r = topRow; r < s.RowCount && y < view.Height; r++)
            {
                if (!s.RowVisible(r)) continue;
                int h = (int)s.RowHeight(SheetView.Area.Cells, r), x = RowHeaderWidth(s);
                for (int c = leftColumn; c < s.ColumnCount && x < view.Width; c++)
                {
                    if (!s.ColumnVisible(c)) continue;
                    int w = (int)s.ColumnWidth(c);
                    var text = s.GetValue(r, c) as string;
                    if (!string.IsNullOrEmpty(text) && s.Models.Span.Find(r, c) == null)
                    {
                        var a = s.GetAppearance(r, c, Font);
                        var type = s.GetCellType(r, c) as CellType.TextCellType;
                        int need = TextRenderer.MeasureText(text, a.Font ?? Font).Width + 4;
                        if (need > w && (a.HorizontalAlignment == CellHorizontalAlignment.General || a.HorizontalAlignment == CellHorizontalAlignment.Left) && (type == null || !type.WordWrap))
                        {
                            int end = c + 1, width = w;
                            while (width < need && end < s.ColumnCount && s.GetValue(r, end) == null && s.Models.Span.Find(r, end) == null)
                            { if (s.ColumnVisible(end)) width += (int)s.ColumnWidth(end); end++; }
                            if (width > w)
                            {
                                var rect = new Rectangle(x, y, width, h);
                                using (var b = new SolidBrush(a.BackColor)) g.FillRectangle(b, x, y, width - 1, h - 1);
                                CellType.BaseCellType.DrawText(g, rect, a, text, a.ForeColor, false);
                            }
                        }
                    }
                    x += w;
                }
                y += h;
            }
        }

        /// <summary>The on-screen rectangle of a block of cells (whole rows or columns included), clipped to what shows.</summary>
        Rectangle RangeRectangle(SheetView s, CellRange range)
        {
            int r1 = range.Row == -1 ? 0 : range.Row, c1 = range.Column == -1 ? 0 : range.Column;
            int r2 = range.Row == -1 ? s.RowCount - 1 : range.Row + range.RowCount - 1, c2 = range.Column == -1 ? s.ColumnCount - 1 : range.Column + range.ColumnCount - 1;
            r1 = Math.Max(r1, topRow); c1 = Math.Max(c1, leftColumn);
            while (range.Row >= s.FrozenRowCount && r1 <= r2 && RowCovered(s, r1)) r1++;   // a block below a frozen band shows none of it under the band
            while (range.Column >= s.FrozenColumnCount && c1 <= c2 && ColumnCovered(s, c1)) c1++;
            if (r1 > r2 || c1 > c2) return Rectangle.Empty;
            int t = s.RowCount - s.FrozenTrailingRowCount, tc = s.ColumnCount - s.FrozenTrailingColumnCount;
            int x = ColumnX(s, c1), y = r1 < t ? HeaderHeight(s) + RowsHeight(s, topRow, r1) : RowY(s, r1);
            int w = 0, h = 0, view = r1 < t ? RowY(s, t) : ViewSize.Height, right = c1 < tc ? ColumnX(s, tc) : ViewSize.Width;   // scrolled cells stop at a trailing band
            for (int c = c1; c <= c2 && x + w < right; c++) if (s.ColumnVisible(c)) w += (int)s.ColumnWidth(c);
            for (int r = r1; r <= r2 && y + h < view; r++) if (s.RowVisible(r)) h += (int)s.RowHeight(SheetView.Area.Cells, r);
            return w > 0 && h > 0 ? new Rectangle(x, y, Math.Min(w, right - x), Math.Min(h, view - y)) : Rectangle.Empty;
        }

        /// <summary>Frozen rows and columns stay in place: leading ones are drawn again at the top and left when scrolled away, trailing ones at the bottom and right.</summary>
        void PaintFrozen(Graphics g, SheetView s, Pen gridPen, Pen vGridPen)
        {
            var view = ViewSize;
            int hh = HeaderHeight(s), rw = RowHeaderWidth(s);
            int bottom = view.Height - (TabsShown ? TabHeight : 0);
            if (s.FrozenRowCount > 0 && topRow > 0)
            {
                int y = hh;
                for (int r = 0; r < s.FrozenRowCount; r++) { if (!s.RowVisible(r)) continue; int h = (int)s.RowHeight(SheetView.Area.Cells, r); PaintRow(g, s, r, y, h, gridPen, vGridPen); y += h; }
                g.DrawLine(Pens.Black, rw, y - 1, view.Width, y - 1);
            }
            if (s.FrozenTrailingRowCount > 0)
            {
                int top = RowY(s, s.RowCount - s.FrozenTrailingRowCount), y = top;
                for (int r = s.RowCount - s.FrozenTrailingRowCount; r < s.RowCount; r++) { if (!s.RowVisible(r)) continue; int rh = (int)s.RowHeight(SheetView.Area.Cells, r); PaintRow(g, s, r, y, rh, gridPen, vGridPen); y += rh; }
                g.DrawLine(Pens.Black, rw, top, view.Width, top);
            }
            if (s.FrozenColumnCount > 0 && leftColumn > 0)
            {
                int x = rw;
                for (int c = 0; c < s.FrozenColumnCount; c++) { if (!s.ColumnVisible(c)) continue; int w = (int)s.ColumnWidth(c); PaintColumn(g, s, c, x, w, gridPen, vGridPen); x += w; }
                g.DrawLine(Pens.Black, x - 1, hh, x - 1, bottom);
            }
            if (s.FrozenTrailingColumnCount > 0)
            {
                int left = ColumnX(s, s.ColumnCount - s.FrozenTrailingColumnCount), x = left;
                for (int c = s.ColumnCount - s.FrozenTrailingColumnCount; c < s.ColumnCount; c++) { if (!s.ColumnVisible(c)) continue; int cw = (int)s.ColumnWidth(c); PaintColumn(g, s, c, x, cw, gridPen, vGridPen); x += cw; }
                g.DrawLine(Pens.Black, left, hh, left, bottom);
            }
        }

        static int RowsHeight(SheetView s, int from, int to)
        {
            int h = 0;
            for (int r = from; r < to; r++) if (s.RowVisible(r)) h += (int)s.RowHeight(SheetView.Area.Cells, r);
            return h;
        }

        static int ColumnsWidth(SheetView s, int from, int to)
        {
            int w = 0;
            for (int c = from; c < to; c++) if (s.ColumnVisible(c)) w += (int)s.ColumnWidth(c);
            return w;
        }

        void PaintRow(Graphics g, SheetView s, int row, int y, int height, Pen gridPen, Pen vGridPen)
        {
            int x = RowHeaderWidth(s);
            PaintHeaderCell(g, s, new Rectangle(0, y, x, height), (row + 1).ToString(), null, Font);
            for (int c = leftColumn; c < s.ColumnCount && x < ViewSize.Width; c++)
            {
                if (!s.ColumnVisible(c)) continue;
                int w = (int)s.ColumnWidth(c);
                PaintOneCell(g, s, row, c, new Rectangle(x, y, w, height), gridPen, vGridPen);
                x += w;
            }
        }

        void PaintColumn(Graphics g, SheetView s, int column, int x, int width, Pen gridPen, Pen vGridPen)
        {
            for (int hr = 0, hy = GroupBarHeight(s); hr < s.ColumnHeader.RowCount && s.ColumnHeader.Visible; hr++)
            {
                int hh = (int)s.RowHeight(SheetView.Area.ColumnHeader, hr);
                PaintHeaderCell(g, s, new Rectangle(x, hy, width, hh), s.HeaderText(hr, column), s.HeaderInfo(hr, column, false), Font);
                hy += hh;
            }
            foreach (var r in ShownRows(s))
                if (s.RowVisible(r)) PaintOneCell(g, s, r, column, new Rectangle(x, RowY(s, r), width, (int)s.RowHeight(SheetView.Area.Cells, r)), gridPen, vGridPen);
        }

        #endregion
    }

    public partial class SheetViewCollection
    {
        /// <summary>The number of sheets; setting it adds new sheets (Sheet2, Sheet3, ...) or drops the last ones.</summary>
        public new int Count
        {
            get { return base.Count; }
            set
            {
                while (base.Count < value) Add(new SheetView("Sheet" + (base.Count + 1)));
                while (base.Count > value && base.Count > 1) RemoveAt(base.Count - 1);
            }
        }
    }

    public partial class NamedStyleCollection
    {
        public void AddRange(NamedStyle[] styles) { foreach (var s in styles) Add(s); }
    }

    public partial class NamedStyle
    {
        public Color NoteIndicatorColor { get; set; }
        /// <summary>The cell type that paints cells of this style.</summary>
        public CellType.BaseCellType Renderer { get; set; }
    }
}
