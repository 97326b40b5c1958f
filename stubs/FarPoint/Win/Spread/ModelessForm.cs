// Stand-in for an outside library (FarPoint.* grid) that can't be had: dialogs that stay open while the user picks cell ranges on the grid.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Text;
using System.Windows.Forms;
using FarPoint.Win.Spread.Chart;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    /// <summary>
    /// A dialog that stays open beside the grid: while it is open, a selection made on the grid is handed to
    /// OnSelectionChanged. Its compact mode shows only CompactPanel (a box with the activating text box's text and a
    /// button to come back), so the grid is free to pick ranges. Ranges are written as =Sheet!$A$1:$B$2, comma-separated.
    /// </summary>
    public partial class ModelessForm : Form
    {
        readonly FpSpread spread;
        readonly List<Control> hidden = new List<Control>();
        Size normalSize;
        SheetView watched;

        protected Panel CompactPanel;
        protected Button SelectButtonBase;
        TextBox compactTextBox;

        public ModelessForm(FpSpread spread)
        {
            this.spread = spread;
            CompactPanel = new Panel { Name = "CompactPanel" };
            compactTextBox = new TextBox { Name = "SelectCellRangeTextBoxBase", Location = new Point(0, 2), Width = 200 };
            SelectButtonBase = new Button { Name = "ChartDataIndicatorButton", Text = "...", Size = new Size(25, 23) };
            SelectButtonBase.Click += (s, e) => { if (IsInCompactMode) TransformToNormalMode(); else TransformToCompactMode(); };
            compactTextBox.TextChanged += (s, e) => { if (IsInCompactMode && ActivatingTextBox != null) ActivatingTextBox.Text = compactTextBox.Text; };
            CompactPanel.Controls.Add(compactTextBox);
            CompactPanel.Controls.Add(SelectButtonBase);
            CompactPanel.Visible = false;
            Controls.Add(CompactPanel);
            FormBorderStyle = FormBorderStyle.FixedToolWindow;
            ShowInTaskbar = false;
            spread.ActiveSheetChanged += Spread_ActiveSheetChanged;
            Watch(spread.ActiveSheet);
            FormClosed += (s, e) => { spread.ActiveSheetChanged -= Spread_ActiveSheetChanged; Watch(null); };
        }

        void Spread_ActiveSheetChanged(object sender, EventArgs e) { Watch(spread.ActiveSheet); }

        void Watch(SheetView sheet)
        {
            if (watched != null) watched.SelectionChanged -= Sheet_SelectionChanged;
            watched = sheet;
            if (watched != null) watched.SelectionChanged += Sheet_SelectionChanged;
        }

        void Sheet_SelectionChanged(object sender, EventArgs e)
        {
            var sheet = (SheetView)sender;
            var all = sheet.GetSelections();
            if (ActivatingTextBox == null || all.Length == 0) return;
            OnSelectionChanged(all[all.Length - 1], all);
        }

        /// <summary>The text box that grid selections are written into.</summary>
        protected TextBox ActivatingTextBox { get; set; }

        /// <summary>When set, the dialog may go to compact mode by itself while ranges are being picked.</summary>
        protected bool AutoCompact { get; set; }

        protected bool IsInCompactMode { get; private set; }

        /// <summary>The activating text box was entered: the grid shows the sheet its ranges are on.</summary>
        protected void OnActivatingTextBoxEnter()
        {
            if (ActivatingTextBox == null) return;
            compactTextBox.Text = ActivatingTextBox.Text;
            ActiveSheetView(ActivatingTextBox.Text, SheetOf(ActivatingTextBox.Text));
        }

        /// <summary>Shows the given sheet on the grid (the one the formula names, when known).</summary>
        protected virtual void ActiveSheetView(string formula, SheetView defaultSheetView)
        {
            if (defaultSheetView != null && spread.ActiveSheet != defaultSheetView) spread.ActiveSheet = defaultSheetView;
        }

        protected virtual void OnSelectionChanged(CellRange cellRange, CellRange[] allSelectedCellRanges)
        {
        }

        /// <summary>Writes the grid's selected ranges into the activating text box.</summary>
        protected virtual void UpdateSelectionCellRange(SheetView sheetView, CellRange[] allSelectedCellRanges)
        {
            if (ActivatingTextBox != null) ActivatingTextBox.Text = GetFormula(GetSheetCellRangeArray(sheetView, allSelectedCellRanges), false);
        }

        /// <summary>Leaves only the compact panel showing, filled with the activating text box's text.</summary>
        protected virtual void TransformToCompactMode()
        {
            if (IsInCompactMode) return;
            IsInCompactMode = true;
            normalSize = ClientSize;
            hidden.Clear();
            foreach (Control c in Controls)
                if (c != CompactPanel && c.Visible) { hidden.Add(c); c.Visible = false; }
            compactTextBox.Text = ActivatingTextBox == null ? "" : ActivatingTextBox.Text;
            CompactPanel.Location = new Point(4, 4);
            CompactPanel.Size = new Size(Math.Max(120, normalSize.Width - 8), 27);
            compactTextBox.Width = CompactPanel.Width - SelectButtonBase.Width - 4;
            SelectButtonBase.Location = new Point(CompactPanel.Width - SelectButtonBase.Width, 0);
            CompactPanel.Visible = true;
            ClientSize = new Size(normalSize.Width, CompactPanel.Height + 8);
        }

        /// <summary>Back from compact mode: the hidden controls show again.</summary>
        protected virtual void TransformToNormalMode()
        {
            if (!IsInCompactMode) return;
            IsInCompactMode = false;
            CompactPanel.Visible = false;
            foreach (var c in hidden) c.Visible = true;
            ClientSize = normalSize;
        }

        #region range text

        /// <summary>A range as =Sheet!$A$1:$B$2 (a single cell as =Sheet!$A$1).</summary>
        protected string GetFormula(SheetView sheetView, CellRange cellRange)
        {
            return "=" + Reference(sheetView, cellRange);
        }

        /// <summary>Ranges as one formula, comma-separated.</summary>
        protected string GetFormula(CellRange[] cellRanges, bool useR1C1)
        {
            var sb = new StringBuilder("=");
            for (int i = 0; i < cellRanges.Length; i++)
            {
                if (i > 0) sb.Append(',');
                var sr = cellRanges[i] as SheetCellRange;
                sb.Append(Reference(sr != null ? sr.SheetView : spread.ActiveSheet, cellRanges[i]));
            }
            return sb.ToString();
        }

        string Reference(SheetView sheet, CellRange r)
        {
            var a = Whole(sheet, r);
            return ExcelSparklineGroup.Reference(sheet.SheetName, a.Row, a.Column, a.RowCount, a.ColumnCount);
        }

        /// <summary>Whole rows or columns (-1) made into real bounds on the sheet.</summary>
        static CellRange Whole(SheetView sheet, CellRange r)
        {
            if (r.Row != -1 && r.Column != -1) return r;
            return new CellRange(r.Row == -1 ? 0 : r.Row, r.Column == -1 ? 0 : r.Column,
                r.Row == -1 ? sheet.RowCount : r.RowCount, r.Column == -1 ? sheet.ColumnCount : r.ColumnCount);
        }

        protected SheetCellRange[] GetSheetCellRangeArray(SheetView sheetView, CellRange[] cellRanges)
        {
            var list = new SheetCellRange[cellRanges.Length];
            for (int i = 0; i < cellRanges.Length; i++)
            {
                var r = Whole(sheetView, cellRanges[i]);
                list[i] = new SheetCellRange(sheetView, r.Row, r.Column, r.RowCount, r.ColumnCount);
            }
            return list;
        }

        /// <summary>Reads "=Sheet!$A$1:$B$2,Sheet!C3" into ranges; a range without a sheet is on the active sheet. Bad text throws.</summary>
        protected List<SheetCellRange> ParseCellRanges(string text, bool useA1)
        {
            var list = new List<SheetCellRange>();
            var body = (text ?? "").Trim().TrimStart('=');
            if (body.Length == 0) throw new FormatException("No cell range given");
            foreach (var part in body.Split(','))
            {
                var line = new ExcelSparkline(0, 0, part.Trim());
                var range = line.DataRange(spread.ActiveSheet);
                if (range == null) throw new FormatException("Not a cell range: " + part);
                list.Add(range);
            }
            return list;
        }

        SheetView SheetOf(string text)
        {
            var body = (text ?? "").TrimStart('=');
            int bang = body.IndexOf('!');
            return bang > 0 ? spread.ActiveSheet.FindSheet(body.Substring(0, bang).Trim('\'')) : null;
        }

        #endregion
    }

    /// <summary>A text box with a button at its right that asks to pick its range on the grid.</summary>
    public partial class ModelessTextBox : UserControl
    {
        readonly TextBox box;
        readonly Button button;

        public ModelessTextBox()
        {
            box = new TextBox { Dock = DockStyle.Fill };
            button = new Button { Dock = DockStyle.Right, Width = 23, Text = "..." };
            button.Click += (s, e) => { var h = SelectButtonClick; if (h != null) h(this, EventArgs.Empty); };
            box.TextChanged += (s, e) => OnTextChanged(e);
            Controls.Add(box);
            Controls.Add(button);
            Height = box.PreferredHeight;
        }

        /// <summary>The inner text box.</summary>
        public TextBox TextBox { get { return box; } }

        public override string Text { get { return box.Text; } set { box.Text = value; } }

        public bool IsCompact { get; set; }
        public string LastText { get; set; }

        public event EventHandler SelectButtonClick;
    }
}
