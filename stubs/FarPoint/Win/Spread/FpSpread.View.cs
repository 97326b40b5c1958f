// Stand-in for an outside library (FarPoint.* grid) that can't be had: painting, scrolling, mouse, keys and cell editing of the grid.
using System;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread.CellType;

namespace FarPoint.Win.Spread
{
    public partial class FpSpread
    {
        /// <summary>
        /// Holds the grid's view state (scroll bars, the first row and column shown, and the open
        /// cell editor with its cell, value and dirty flags) and drives painting, hit testing,
        /// scrolling, keys and editing from it. LayoutView sizes the scroll bars from the active
        /// sheet and clamps topRow and leftColumn. OnPaint scales by the zoom factor and draws the
        /// cells, the column header, the row header, the group bar and then the active cell's
        /// frame. Mouse and key handlers set the active cell and open the editor through
        /// StartCellEditing. StopCellEditing commits and CancelCellEditing drops an edit, and
        /// scrolling, sorting and leaving the control first commit any open edit.
        /// </summary>
        VScrollBar vScroll;
        HScrollBar hScroll;
        int topRow, leftColumn;
        Control editor;
        BaseCellType editorType;
        int editRow, editColumn;
        bool editorDirty, fillingEditor;
        object editorValue;   // the cell's value the editor shows

        void InitView()
        {
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.UserPaint | ControlStyles.ResizeRedraw | ControlStyles.Selectable, true);
            BackColor = SystemColors.Window;
            vScroll = new VScrollBar { Dock = DockStyle.Right, Visible = false, TabStop = false };
            hScroll = new HScrollBar { Dock = DockStyle.Bottom, Visible = false, TabStop = false };
            vScroll.Scroll += (s, e) => { StopCellEditing(); topRow = vScroll.Value; Invalidate(); };
            hScroll.Scroll += (s, e) => { StopCellEditing(); leftColumn = hScroll.Value; Invalidate(); };
            Controls.Add(vScroll);
            Controls.Add(hScroll);
        }

        /// <summary>True while a cell editor is open; setting false commits the edit, setting true opens the active cell's editor.</summary>
        public bool EditMode
        {
            get { return editor != null; }
            set { if (value) StartCellEditing(); else StopCellEditing(); }
        }

        /// <summary>When set, a click on an editable cell opens its editor at once.</summary>
        public bool EditModePermanent { get; set; }

        /// <summary>The control editing the active cell, or null.</summary>
        public Control EditingControl { get { return editor; } }

        void ResetScroll() { topRow = leftColumn = 0; }

        #region geometry

        float Zoom { get { var s = ActiveSheet; return s == null || s.ZoomFactor <= 0 ? 1f : s.ZoomFactor; } }

        int HeaderHeight(SheetView s)
        {
            if (!s.ColumnHeader.Visible) return 0;
            float h = 0;
            for (int r = 0; r < s.ColumnHeader.RowCount; r++) h += s.RowHeight(SheetView.Area.ColumnHeader, r);
            return (int)h + BarHeight(s) + GroupBarHeight(s);
        }

        /// <summary>
        /// A shown row header always takes the fixed default width here, whatever width is set on
        /// its columns, unlike the FarPoint grid, where the row header is as wide as its columns
        /// are set.
        /// </summary>
        int RowHeaderWidth(SheetView s) { return s.RowHeader.Visible ? (int)SheetView.DefaultRowHeaderWidth : 0; }

        /// <summary>The unzoomed rectangle of a cell (a span's first cell gives the whole span), or empty when scrolled out or under a frozen band.</summary>
        internal Rectangle CellRectangle(SheetView s, int row, int column)
        {
            if (RowCovered(s, row) || ColumnCovered(s, column) || !s.RowVisible(row) || !s.ColumnVisible(column)) return Rectangle.Empty;
            int x = ColumnX(s, column), y = RowY(s, row);
            int w = (int)s.ColumnWidth(column), h = (int)s.RowHeight(SheetView.Area.Cells, row);
            var span = s.Models.Span.Find(row, column);
            if (span != null && span[0] == row && span[1] == column)
            {
                w = 0; h = 0;
                for (int c = column; c < column + span[3] && c < s.ColumnCount; c++) if (s.ColumnVisible(c)) w += (int)s.ColumnWidth(c);
                for (int r = row; r < row + span[2] && r < s.RowCount; r++) if (s.RowVisible(r)) h += (int)s.RowHeight(SheetView.Area.Cells, r);
            }
            return new Rectangle(x, y, w, h);
        }

        Size ViewSize
        {
            get
            {
                var z = Zoom;
                int w = ClientSize.Width - (vScroll.Visible ? vScroll.Width : 0), h = ClientSize.Height - (hScroll.Visible ? hScroll.Height : 0);
                return new Size((int)(w / z), (int)(h / z));
            }
        }

        /// <summary>The cell under a point of the control: row -1 is the column header, column -1 the row header; a spanned cell gives the span's first cell.</summary>
        internal bool HitTest(Point p, out int row, out int column)
        {
            row = column = -2;
            var s = ActiveSheet;
            if (s == null) return false;
            var z = Zoom;
            int px = (int)(p.X / z), py = (int)(p.Y / z);
            if (py < GroupBarHeight(s)) return false;   // the group bar
            int hh = HeaderHeight(s), rw = RowHeaderWidth(s);
            if (py < hh) row = -1;
            else foreach (var r in ShownRows(s)) { int y = RowY(s, r); if (s.RowVisible(r) && py >= y && py < y + (int)s.RowHeight(SheetView.Area.Cells, r)) row = r; }
            if (px < rw) column = -1;
            else foreach (var c in ShownColumns(s)) { int x = ColumnX(s, c); if (s.ColumnVisible(c) && px >= x && px < x + (int)s.ColumnWidth(c)) column = c; }
            if (row >= 0 && column >= 0)
            {
                var span = s.Models.Span.Find(row, column);
                if (span != null) { row = span[0]; column = span[1]; }
            }
            return row > -2 && column > -2;
        }

        void LayoutView()
        {
            if (vScroll == null) return;
            var s = ActiveSheet;
            if (s == null) { vScroll.Visible = hScroll.Visible = false; return; }
            float rowsHeight = 0, colsWidth = 0;
            for (int r = 0; r < s.RowCount && rowsHeight <= 4 * Height + 1; r++) if (s.RowVisible(r)) rowsHeight += s.RowHeight(SheetView.Area.Cells, r);
            for (int c = 0; c < s.ColumnCount; c++) if (s.ColumnVisible(c)) colsWidth += s.ColumnWidth(c);
            var z = Zoom;
            bool needV = (rowsHeight + HeaderHeight(s)) * z > ClientSize.Height;
            bool needH = (colsWidth + RowHeaderWidth(s)) * z > ClientSize.Width;
            vScroll.Visible = vPolicy == ScrollBarPolicy.Always || (vPolicy == ScrollBarPolicy.AsNeeded && needV);
            hScroll.Visible = hPolicy == ScrollBarPolicy.Always || (hPolicy == ScrollBarPolicy.AsNeeded && needH);
            vScroll.Maximum = Math.Max(0, s.RowCount - 1); vScroll.LargeChange = 10;
            hScroll.Maximum = Math.Max(0, s.ColumnCount - 1); hScroll.LargeChange = 1;
            topRow = Math.Max(0, Math.Min(topRow, s.RowCount - 1));
            leftColumn = Math.Max(0, Math.Min(leftColumn, s.ColumnCount - 1));
            vScroll.Value = Math.Min(topRow, vScroll.Maximum);
            hScroll.Value = Math.Min(leftColumn, hScroll.Maximum);
        }

        protected override void OnResize(EventArgs e) { base.OnResize(e); LayoutView(); }

        #endregion

        #region painting

        protected override void OnPaint(PaintEventArgs e)
        {
            var s = ActiveSheet;
            var g = e.Graphics;
            g.Clear(s == null ? SystemColors.ControlDark : s.GrayAreaBackColor);
            if (s != null)
            {
                var state = g.Save();
                g.ScaleTransform(Zoom, Zoom);
                PaintSheet(g, s);
                g.Restore(state);
            }
            if (borderStyle != System.Windows.Forms.BorderStyle.None)
                ControlPaint.DrawBorder3D(g, ClientRectangle, borderStyle == System.Windows.Forms.BorderStyle.Fixed3D ? Border3DStyle.Sunken : Border3DStyle.Flat);
        }

        void PaintSheet(Graphics g, SheetView s)
        {
            var view = ViewSize;
            int hh = HeaderHeight(s), rw = RowHeaderWidth(s);
            var gridPen = new Pen(s.HorizontalGridLine == null || s.HorizontalGridLine.Type == GridLineType.None ? Color.Transparent : s.HorizontalGridLine.Color);
            var vGridPen = new Pen(s.VerticalGridLine == null || s.VerticalGridLine.Type == GridLineType.None ? Color.Transparent : s.VerticalGridLine.Color);
            var font = Font;
            // cells
            int y = hh;
            for (int r = topRow; r < s.RowCount && y < view.Height; r++)
            {
                if (!s.RowVisible(r)) continue;
                int rh = (int)s.RowHeight(SheetView.Area.Cells, r);
                if (PaintGroupHeader(g, s, r, new Rectangle(rw, y, view.Width - rw, rh), font)) { y += rh; continue; }
                int x = rw;
                for (int c = leftColumn; c < s.ColumnCount && x < view.Width; c++)
                {
                    if (!s.ColumnVisible(c)) continue;
                    int cw = (int)s.ColumnWidth(c);
                    var span = s.Models.Span.Find(r, c);
                    if (span == null || (Math.Max(span[0], topRow) == r && Math.Max(span[1], leftColumn) == c))   // a span from its first cell in view
                    {
                        int r0 = span == null ? r : span[0], c0 = span == null ? c : span[1];
                        var rect = span == null ? new Rectangle(x, y, cw, rh) : new Rectangle(ColumnX(s, c0), RowY(s, r0), ColumnsWidth(s, c0, c0 + span[3]), RowsHeight(s, r0, r0 + span[2]));
                        PaintOneCell(g, s, r0, c0, rect, gridPen, vGridPen);
                    }
                    x += cw;
                }
                y += rh;
            }
            // column header
            if (hh > 0)
            {
                int hy = GroupBarHeight(s);
                for (int hr = 0; hr < s.ColumnHeader.RowCount; hr++)
                {
                    int h = (int)s.RowHeight(SheetView.Area.ColumnHeader, hr);
                    int x = rw;
                    for (int c = leftColumn; c < s.ColumnCount && x < view.Width; c++)
                    {
                        if (!s.ColumnVisible(c)) continue;
                        int cw = (int)s.ColumnWidth(c);
                        var span = s.Models.ColumnHeaderSpan.Find(hr, c);
                        if (span == null || (span[0] == hr && span[1] == c))
                        {
                            int w = cw, sh = h;
                            if (span != null) { w = 0; for (int k = c; k < c + span[3] && k < s.ColumnCount; k++) if (s.ColumnVisible(k)) w += (int)s.ColumnWidth(k); }
                            if (span != null) { sh = 0; for (int k = hr; k < hr + span[2] && k < s.ColumnHeader.RowCount; k++) sh += (int)s.RowHeight(SheetView.Area.ColumnHeader, k); }
                            PaintHeaderCell(g, s, new Rectangle(x, hy, w, sh), s.HeaderText(hr, c), s.HeaderInfo(hr, c, false), font);
                        }
                        x += cw;
                    }
                    hy += h;
                }
            }
            // row header
            if (rw > 0)
            {
                int ry = hh;
                for (int r = topRow; r < s.RowCount && ry < view.Height; r++)
                {
                    if (!s.RowVisible(r)) continue;
                    int rh = (int)s.RowHeight(SheetView.Area.Cells, r);
                    PaintHeaderCell(g, s, new Rectangle(0, ry, rw, rh), s.RowHeader.Cells[r, 0].Text, s.AreaInfo(SheetView.Area.RowHeader, r, 0, false), font);
                    ry += rh;
                }
                if (hh > 0) PaintHeaderCell(g, s, new Rectangle(0, 0, rw, hh), "", null, font);
            }
            PaintGroupBar(g, s);
            PaintExtra(g, s, gridPen, vGridPen);
            // active cell
            if (Focused || ContainsFocus || editor != null)
            {
                var ar = CellRectangle(s, s.ActiveRowIndex, s.ActiveColumnIndex);
                if (!ar.IsEmpty && s.OperationMode != OperationMode.SingleSelect)
                {
                    if (FocusRenderer != null) FocusRenderer.Paint(g, ar.X, ar.Y, ar.Width, ar.Height, true, true, true, true);
                    else using (var pen = new Pen(Color.Black, 2)) g.DrawRectangle(pen, ar.X + 1, ar.Y + 1, ar.Width - 2, ar.Height - 2);
                }
            }
            gridPen.Dispose(); vGridPen.Dispose();
        }

        /// <summary>Paints a cell (a span's first cell with the span's rectangle): its type, clipped, highlighted when selected, then its grid lines below and right, then its border.</summary>
        void PaintOneCell(Graphics g, SheetView s, int r, int c, Rectangle rect, Pen gridPen, Pen vGridPen)
        {
            bool selected = (s.OperationMode == OperationMode.SingleSelect && r == s.ActiveRowIndex) || s.IsSelected(r, c);
            var a = s.GetAppearance(r, c, Font);
            if (selected) { a.BackColor = SystemColors.Highlight; a.ForeColor = SystemColors.HighlightText; }
            var state = g.Save();
            g.SetClip(rect);
            s.GetCellType(r, c).PaintCell(g, rect, a, s.PaintValue(r, c, a), selected, s.IsLocked(r, c), Zoom);
            g.Restore(state);
            g.DrawLine(gridPen, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1);
            g.DrawLine(vGridPen, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1);
            var border = s.Style(r, c, b => b.Border, null);
            if (border != null) border.Paint(g, rect.X, rect.Y, rect.Width, rect.Height);
        }

        void PaintHeaderCell(Graphics g, SheetView s, Rectangle r, string text, SheetView.Info info, Font font)
        {
            var a = new Appearance { BackColor = SystemColors.Control, ForeColor = SystemColors.ControlText, Font = font, HorizontalAlignment = CellHorizontalAlignment.Center, VerticalAlignment = CellVerticalAlignment.Center };
            if (info != null && info.Style.CellType != null)
            {
                var state = g.Save();
                g.SetClip(r);
                info.Style.CellType.PaintCell(g, r, a, text, false, true, Zoom);
                g.Restore(state);
                return;
            }
            using (var b = new SolidBrush(a.BackColor)) g.FillRectangle(b, r);
            ControlPaint.DrawBorder3D(g, r, Border3DStyle.RaisedInner);
            BaseCellType.DrawText(g, r, a, text, a.ForeColor, false);
        }

        #endregion

        #region mouse and keys

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            Focus();
            int row, column;
            var s = ActiveSheet;
            if (s == null) return;
            bool hit = HitTest(e.Location, out row, out column);
            if (MouseDownExtra(e, hit ? row : -2, hit ? column : -2) || !hit) return;
            if (row == -1 && column >= 0)
            {
                var col = s.Columns[column];
                if (col.AllowAutoSort) { StopCellEditing(); sortAscending = sortColumn != column || !sortAscending; sortColumn = column; s.SortRows(column, sortAscending); }
                OnCellClick(new CellClickEventArgs(GetRootWorkbook(), row, column, e.X, e.Y, e.Button, true, false));
                return;
            }
            if (row < 0 || column < 0) return;
            if (s.OperationMode == OperationMode.RowMode) s.ClearSelection();   // a click starts a new selection
            s.SetActiveCell(row, column);
            OnCellClick(new CellClickEventArgs(GetRootWorkbook(), row, column, e.X, e.Y, e.Button, false, false));
            if (s.GetCellType(row, column) is ButtonCellType && s.OperationMode != OperationMode.ReadOnly)
            {
                OnButtonClicked(new EditorNotifyEventArgs(GetRootWorkbook(), this, row, column));
                return;
            }
            if (EditModePermanent || s.GetCellType(row, column) is ComboBoxCellType) StartCellEditing();
        }

        int sortColumn = -1;
        bool sortAscending;

        protected override void OnMouseDoubleClick(MouseEventArgs e)
        {
            base.OnMouseDoubleClick(e);
            int row, column;
            var s = ActiveSheet;
            if (s == null || !HitTest(e.Location, out row, out column) || row < 0 || column < 0) return;
            var args = new CellClickEventArgs(GetRootWorkbook(), row, column, e.X, e.Y, e.Button, false, false);
            OnCellDoubleClick(args);
            if (!IsDisposed && !args.Cancel && editor == null) StartCellEditing();
        }

        protected override void OnMouseWheel(MouseEventArgs e)
        {
            base.OnMouseWheel(e);
            var s = ActiveSheet;
            if (s == null) return;
            StopCellEditing();
            topRow = Math.Max(0, Math.Min(s.RowCount - 1, topRow - Math.Sign(e.Delta) * 3));
            LayoutView(); Invalidate();
        }

        protected override bool IsInputKey(Keys keyData)
        {
            switch (keyData & Keys.KeyCode)
            {
                case Keys.Up: case Keys.Down: case Keys.Left: case Keys.Right: case Keys.Return: case Keys.Tab: return true;
            }
            return base.IsInputKey(keyData);
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (!e.Handled && DoKey(e.KeyCode, e.Modifiers)) e.Handled = true;
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            base.OnKeyPress(e);
            if (e.Handled || char.IsControl(e.KeyChar) || editor != null) return;
            if (StartCellEditing())
            {
                var box = editor as TextBoxBase;
                if (box != null) { box.Text = e.KeyChar.ToString(); box.SelectionStart = box.Text.Length; editorDirty = true; }
                e.Handled = true;
            }
        }

        /// <summary>Carries out the action the key is bound to in the grid's key map; false when it is bound to none.</summary>
        bool DoKey(Keys key, Keys modifiers)
        {
            var s = ActiveSheet;
            if (s == null) return false;
            var action = GetKeyMap(InputMapMode.WhenAncestorOfFocused, s.OperationMode).Get(new Keystroke(key, modifiers)) as SpreadAction;
            if (action == null) return false;
            int r = s.ActiveRowIndex, c = s.ActiveColumnIndex;
            if (action == SpreadActions.StartEditing) { StartCellEditing(); return true; }
            if (action == SpreadActions.CancelEditing) { CancelCellEditing(); return true; }
            bool wasEditing = editor != null;
            if (action == SpreadActions.MoveToNextRow) r = NextVisibleRow(s, r, 1);
            else if (action == SpreadActions.MoveToPreviousRow) r = NextVisibleRow(s, r, -1);
            else if (action == SpreadActions.MoveToNextColumn) c = NextVisibleColumn(s, c, 1);
            else if (action == SpreadActions.MoveToPreviousColumn) c = NextVisibleColumn(s, c, -1);
            else if (action == SpreadActions.MoveToNextColumnWrap)
            {
                int n = NextVisibleColumn(s, c, 1);
                if (n == c) { r = NextVisibleRow(s, r, 1); n = NextVisibleColumn(s, -1, 1); }
                c = n;
            }
            else if (action == SpreadActions.MoveToPreviousColumnWrap)
            {
                int n = NextVisibleColumn(s, c, -1);
                if (n == c) { r = NextVisibleRow(s, r, -1); n = NextVisibleColumn(s, s.ColumnCount, -1); }
                c = n;
            }
            else return false;
            s.SetActiveCell(r, c);
            s.ClearSelection();   // the new active cell is the one selected (its whole row in row mode), as after a click
            if (s.OperationMode == OperationMode.RowMode) s.AddSelection(r, 0, 1, s.ColumnCount); else s.AddSelection(r, c, 1, 1);
            ScrollToActiveCell(s);
            if (wasEditing || EditModePermanent) StartCellEditing();
            if (editor == null) Focus();
            return true;
        }

        static int NextVisibleRow(SheetView s, int r, int step)
        {
            for (int n = r + step; n >= 0 && n < s.RowCount; n += step) if (s.RowVisible(n)) return n;
            return r;
        }

        static int NextVisibleColumn(SheetView s, int c, int step)
        {
            for (int n = c + step; n >= 0 && n < s.ColumnCount; n += step) if (s.ColumnVisible(n)) return n;
            return c;
        }

        void ScrollToActiveCell(SheetView s)
        {
            int row = s.ActiveRowIndex, column = s.ActiveColumnIndex, t = s.RowCount - s.FrozenTrailingRowCount, tc = s.ColumnCount - s.FrozenTrailingColumnCount;
            if (row >= s.FrozenRowCount && row < t)   // scrolled off or under a frozen band, a cell comes to show next to it (frozen cells show as they are)
            {
                while (topRow > 0 && RowY(s, row) < HeaderHeight(s) + RowsHeight(s, 0, s.FrozenRowCount)) topRow--;
                while (topRow < row && RowY(s, row) + RowsHeight(s, row, row + 1) > RowY(s, t)) topRow++;
            }
            if (column >= s.FrozenColumnCount && column < tc)
            {
                while (leftColumn > 0 && ColumnX(s, column) < RowHeaderWidth(s) + ColumnsWidth(s, 0, s.FrozenColumnCount)) leftColumn--;
                while (leftColumn < column && ColumnX(s, column) + ColumnsWidth(s, column, column + 1) > ColumnX(s, tc)) leftColumn++;
            }
            LayoutView(); Invalidate();
        }

        #endregion

        #region editing

        /// <summary>Opens the editor of the active cell; false when the cell can't be edited (locked, read-only sheet, row selection, no editor).</summary>
        public bool StartCellEditing()
        {
            var s = ActiveSheet;
            if (s == null || s.RowCount == 0 || s.ColumnCount == 0) return false;
            int r = s.ActiveRowIndex, c = s.ActiveColumnIndex;
            if (editor != null && editRow == r && editColumn == c) return true;
            StopCellEditing();
            if (s.IsLocked(r, c) || s.OperationMode == OperationMode.SingleSelect) return false;
            var type = s.GetCellType(r, c);
            var a = s.GetAppearance(r, c, Font);
            var ctl = type.GetEditorControl(a, Zoom);
            if (ctl == null) return false;
            editor = ctl; editorType = type; editRow = r; editColumn = c; editorDirty = false;
            fillingEditor = true;
            editorValue = s.GetValue(r, c);
            type.SetEditorValue(ctl, editorValue);
            fillingEditor = false;
            ctl.Font = a.Font;
            ctl.TextChanged += Editor_Changed;
            var combo = ctl as FarPoint.Win.FpCombo;
            if (combo != null) combo.SelectedIndexChanged += Combo_SelectedIndexChanged;
            ctl.KeyDown += Editor_KeyDown;
            PlaceEditor(s);
            Controls.Add(ctl);
            ctl.BringToFront();
            if (Visible) ctl.Focus();
            return true;
        }

        void PlaceEditor(SheetView s)
        {
            var rect = CellRectangle(s, editRow, editColumn);
            var z = Zoom;
            editor.Bounds = new Rectangle((int)(rect.X * z) + 1, (int)(rect.Y * z) + 1, Math.Max(10, (int)(rect.Width * z) - 2), Math.Max(10, (int)(rect.Height * z) - 2));
        }

        void Editor_Changed(object sender, EventArgs e) { if (!fillingEditor) editorDirty = true; }

        /// <summary>A value set in code into the cell being edited shows in its editor, unless the user has typed there.</summary>
        void RefreshEditor()
        {
            var sheet = ActiveSheet;
            if (editor == null || editorDirty || fillingEditor || sheet == null || editRow >= sheet.RowCount || editColumn >= sheet.ColumnCount) return;
            var value = sheet.GetValue(editRow, editColumn);
            if (object.Equals(value, editorValue)) return;
            editorValue = value;
            fillingEditor = true;
            try { editorType.SetEditorValue(editor, value); }
            finally { fillingEditor = false; }
        }

        /// <summary>A pick in a combo editor raises ComboSelChange, then stores the choice in the cell.</summary>
        void Combo_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (fillingEditor || sender != editor) return;
            int r = editRow, c = editColumn;
            var s = ActiveSheet;
            OnComboSelChange(new EditorNotifyEventArgs(GetRootWorkbook(), editor, r, c));
            if (sender != editor || s != ActiveSheet || r >= s.RowCount || c >= s.ColumnCount) return;
            var value = editorType.GetEditorValue(editor);
            editorDirty = false;
            editorValue = value;
            if (!object.Equals(s.GetValue(r, c), value)) s.SetValue(r, c, value);
        }

        void Editor_KeyDown(object sender, KeyEventArgs e)
        {
            var k = e.KeyCode;
            if (k == Keys.Return || k == Keys.Tab || k == Keys.Escape || ((k == Keys.Up || k == Keys.Down) && !(editor is ComboBox)))
            {
                e.Handled = e.SuppressKeyPress = true;
                if (k == Keys.Escape) CancelCellEditing(); else DoKey(k, e.Modifiers);
            }
        }

        /// <summary>Commits the open edit: the editor's value is stored in its cell (raising CellChanged) when the user changed it.</summary>
        public bool StopCellEditing()
        {
            if (editor == null) return false;
            var ctl = editor; var type = editorType;
            var s = ActiveSheet;
            bool dirty = editorDirty;
            CloseEditor();
            if (dirty && s != null && editRow < s.RowCount && editColumn < s.ColumnCount && !StoreUserFormula(s, editRow, editColumn, ctl.Text))
                s.SetValue(editRow, editColumn, type.GetEditorValue(ctl));
            ctl.Dispose();
            return true;
        }

        /// <summary>Closes the open editor and drops what was typed.</summary>
        public void CancelCellEditing()
        {
            if (editor == null) return;
            var ctl = editor;
            CloseEditor();
            ctl.Dispose();
        }

        void CloseEditor()
        {
            var ctl = editor;
            editor = null;
            ctl.TextChanged -= Editor_Changed;
            ctl.KeyDown -= Editor_KeyDown;
            var combo = ctl as FarPoint.Win.FpCombo;
            if (combo != null) combo.SelectedIndexChanged -= Combo_SelectedIndexChanged;
            bool hadFocus = ctl.Focused;
            Controls.Remove(ctl);
            if (hadFocus && Visible) Focus();
            Invalidate();
        }

        protected override void OnLeave(EventArgs e)
        {
            base.OnLeave(e);
            StopCellEditing();
        }

        #endregion
    }
}
