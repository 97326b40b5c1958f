// Stand-in for an outside library (FarPoint.* grid) that can't be had: the combo cell whose drop-down list is a grid of a data table (part 001).
using System;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace FarPoint.Win.Spread.CellType
{
    /// <summary>
    /// A choice from the rows of DataSourceList: the cell stores the chosen row's DataColumnName value and shows its
    /// ColumnEditName value. Its editor is a GeneralEditor whose drop-down list (SubEditor) is a grid of all the list's
    /// columns; the list is made once per cell type, so what the grid's handlers do to it stays.
    /// </summary>
    public partial class MultiColumnComboBoxCellType : BaseCellType
    {
        FpSpread list;

        public MultiColumnComboBoxCellType() { MaxDrop = 8; }

        public string ColumnEditName { get; set; }
        public string DataColumnName { get; set; }
        public int ListWidth { get; set; }
        public int MaxDrop { get; set; }
        /// <summary>A DataTable or DataView whose rows are the choices.</summary>
        public object DataSourceList { get; set; }

        DataView View { get { return DataSourceList as DataView ?? (DataSourceList is DataTable ? ((DataTable)DataSourceList).DefaultView : null); } }

        DataRowView Find(string column, object value)
        {
            var view = View;
            if (view == null || value == null || !view.Table.Columns.Contains(column)) return null;
            string key = Convert.ToString(value, CultureInfo.InvariantCulture);
            foreach (DataRowView row in view)
                if (Convert.ToString(row[column], CultureInfo.InvariantCulture) == key) return row;
            return null;
        }

        public override string Format(object value)
        {
            var row = Find(DataColumnName, value);
            return row != null && ColumnEditName != null ? Convert.ToString(row[ColumnEditName], CultureInfo.CurrentCulture) : base.Format(value);
        }

        public override object Parse(string text)
        {
            var row = Find(ColumnEditName, text);
            return row != null && DataColumnName != null ? row[DataColumnName] : base.Parse(text);
        }

        public override void PaintCell(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
        {
            using (var back = new SolidBrush(appearance.BackColor)) g.FillRectangle(back, r);
            DrawText(g, r, appearance, Format(value), appearance.ForeColor, false);   // the item's text, not its stored number
            ControlPaint.DrawComboButton(g, new Rectangle(r.Right - 14, r.Y + 1, 13, r.Height - 2), ButtonState.Flat);
        }

        /// <summary>The grid listing DataSourceList, made the first time the cell is edited.</summary>
        internal FpSpread List
        {
            get
            {
                if (list == null || list.IsDisposed)
                {
                    list = new FpSpread();
                    list.Sheets.Add(new SheetView());
                    list.ActiveSheet.DataSource = DataSourceList;
                    list.ActiveSheet.OperationMode = OperationMode.ReadOnly;
                    list.ActiveSheet.RowHeader.Visible = false;
                }
                return list;
            }
        }

        /// <summary>The value stored for a row of the list.</summary>
        internal object ValueOfListRow(int row)
        {
            var view = View;
            return view != null && row >= 0 && row < view.Count && DataColumnName != null ? view[row][DataColumnName] : null;
        }

        public override Control GetEditorControl(Appearance appearance, float zoomFactor) { return new GeneralEditor(this); }

        public override void SetEditorValue(Control editor, object value) { ((GeneralEditor)editor).Show(value, Format(value)); }

        public override object GetEditorValue(Control editor) { return ((GeneralEditor)editor).Value; }
    }

    /// <summary>
    /// The editor of a combo cell: the chosen item's text and a button that drops down the list (SubEditor). Opening
    /// the list raises the grid's ComboDropDown; a click on a row of the list stores that row's value in the cell,
    /// raises ComboSelChange with the list as EditingControl, closes the list and raises ComboCloseUp.
    /// </summary>
    public partial class GeneralEditor : Control
    {
        readonly MultiColumnComboBoxCellType type;
        readonly TextBox text = new TextBox { ReadOnly = true, BorderStyle = BorderStyle.None, Dock = DockStyle.Fill };
        readonly Button drop = new Button { Dock = DockStyle.Right, Width = 16, TabStop = false };
        Form popup;

        internal GeneralEditor(MultiColumnComboBoxCellType type)
        {
            this.type = type;
            Controls.Add(text);
            Controls.Add(drop);
            drop.Click += (s, e) => DropDown();
            drop.Paint += (s, e) => ControlPaint.DrawComboButton(e.Graphics, drop.ClientRectangle, ButtonState.Normal);
        }

        /// <summary>The grid of the drop-down list.</summary>
        public Control SubEditor { get { return type.List; } }

        internal object Value { get; private set; }

        internal void Show(object value, string shown) { Value = value; text.Text = shown; }

        FpSpread Grid { get { return Parent as FpSpread; } }

        void DropDown()
        {
            var grid = Grid;
            if (popup != null) { CloseUp(); return; }
            if (grid == null) return;
            var list = type.List;
            list.CellClick -= List_CellClick;
            list.CellClick += List_CellClick;
            grid.RaiseComboDropDown(this);
            popup = new Form
            {
                FormBorderStyle = FormBorderStyle.None, ShowInTaskbar = false, StartPosition = FormStartPosition.Manual,
                Location = PointToScreen(new Point(0, Height)),
                Size = new Size(Math.Max(Width, type.ListWidth), (int)SheetView.DefaultHeaderHeight + Math.Max(1, type.MaxDrop) * (int)SheetView.DefaultRowHeight + 4)
            };
            list.Dock = DockStyle.Fill;
            popup.Controls.Add(list);
            popup.Show(FindForm());
        }

        void List_CellClick(object sender, CellClickEventArgs e)
        {
            if (e.ColumnHeader || e.RowHeader || e.Row < 0 || Grid == null) return;
            var grid = Grid;
            var list = type.List;
            var sheet = grid.ActiveSheet;
            list.ActiveSheet.SetActiveCell(e.Row, Math.Max(0, e.Column));
            list.ActiveSheet.ClearSelection();
            list.ActiveSheet.AddSelection(e.Row, 0, 1, list.ActiveSheet.ColumnCount);
            Show(type.ValueOfListRow(e.Row), "");
            text.Text = type.Format(Value);
            sheet.SetValue(sheet.ActiveRowIndex, sheet.ActiveColumnIndex, Value);
            grid.RaiseComboSelChange(list);
            CloseUp();
        }

        void CloseUp()
        {
            if (popup == null) return;
            var grid = Grid;
            var p = popup;
            popup = null;
            p.Controls.Remove(type.List);
            p.Close();
            p.Dispose();
            if (grid != null) grid.RaiseComboCloseUp(this);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && popup != null) { popup.Controls.Remove(type.List); popup.Close(); popup = null; }
            base.Dispose(disposing);
        }
    }
}
