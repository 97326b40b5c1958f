// Stand-in for an outside library (FarPoint.* grid) that can't be had: sparklines (small charts in cells), their groups and the sheet's container of them.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Text.RegularExpressions;
using FarPoint.Win.Spread.Chart;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    public delegate void ItemEventHandler(object sender, ItemEventArgs e);
    public delegate void ReloadSheetCellRangeEventHandler(object sender, EventArgs e);
    public delegate void PropertyTrackChangedEventHandler(object sender, PropertyTrackChangedEventArgs e);

    public partial class ItemEventArgs : EventArgs
    {
        public ItemEventArgs(object item) { }
    }

    public partial class PropertyTrackChangedEventArgs : EventArgs
    {
        public PropertyTrackChangedEventArgs(string propertyName, object oldValue, object newValue)
        {
        }
    }

    public partial interface IPropertyChangedNotification
    {
        event PropertyTrackChangedEventHandler PropertyChanged;
    }

    /// <summary>A collection that tells when items come, go or change.</summary>
    public partial interface INotifyItemChanged
    {
        event EventHandler ClearItems;
        event ItemEventHandler ItemAdded;
        event ItemEventHandler ItemRemoved;
        event ItemEventHandler ItemUpdated;
        event EventHandler Updated;
    }

    /// <summary>Something whose cell ranges are kept as formulas and read again after loading.</summary>
    public partial interface ISheetCellRangeSupport
    {
        event ReloadSheetCellRangeEventHandler FormulaChanged;
        void ReLoadFormula(FpSpread spread, SheetView ownerSheetView);
        bool ReferenceError { get; }
    }

    /// <summary>One chart shown in the cell at (Row, Column); Updated tells that it must be drawn again.</summary>
    public partial interface ISparkline
    {
        int Row { get; set; }
        int Column { get; set; }
        event EventHandler Updated;
    }

    /// <summary>The look a group of sparklines shares.</summary>
    public partial interface ISparklineSetting
    {
    }

    /// <summary>Draws one sparkline into its cell.</summary>
    public partial interface ISparklineRenderer
    {
        void PaintSparkline(Graphics g, Rectangle rectangle, Sparkline sparkline);
    }

    /// <summary>Sparklines that share one setting and one renderer.</summary>
    public partial interface ISparklineGroup : IEnumerable<ISparkline>, INotifyItemChanged
    {
        int Count { get; }
        ISparkline this[int index] { get; }
        ISparklineSetting Setting { get; set; }
        ISparklineRenderer Renderer { get; set; }
        void Add(ISparkline item);
        bool Remove(ISparkline item);
    }

    /// <summary>What a renderer draws: a sparkline with its group's setting.</summary>
    public partial class Sparkline
    {
        public ISparklineSetting Setting { get; set; }
        public ISparkline Data { get; set; }
    }

    public enum SparklineType { Line = 0, Column = 1, WinLoss = 2 }

    public enum SparklineAxisMinMax { Individual = 0, Group = 1, Custom = 2 }

    /// <summary>The sparkline groups of a sheet. Groups stay live: a group changed after it was added shows the change.</summary>
    public partial class SparklineContainer : IEnumerable<ISparklineGroup>
    {
        readonly SheetView sheet;
        readonly List<ISparklineGroup> groups = new List<ISparklineGroup>();

        internal SparklineContainer(SheetView sheet) { this.sheet = sheet; }

        public int Count { get { return groups.Count; } }

        public void Add(ISparklineGroup group)
        {
            groups.Add(group);
            group.Updated += Group_Updated;
            var excel = group as ExcelSparklineGroup;
            if (excel != null) excel.Sheet = sheet;
            foreach (var s in group) { var line = s as ExcelSparkline; if (line != null) line.Owner = sheet; }
            sheet.Changed();
        }

        public void Remove(ISparklineGroup group)
        {
            if (!groups.Remove(group)) return;
            group.Updated -= Group_Updated;
            sheet.Changed();
        }

        void Group_Updated(object sender, EventArgs e) { sheet.Changed(); }

        /// <summary>The sparkline drawn in a cell and its group, or null for both.</summary>
        public void GetSparkline(int row, int column, out ISparklineGroup group, out ISparkline sparkline)
        {
            foreach (var g in groups)
                foreach (var s in g)
                    if (s.Row == row && s.Column == column) { group = g; sparkline = s; return; }
            group = null; sparkline = null;
        }

        /// <summary>Takes the cell's sparkline out of its group; a group left empty goes too.</summary>
        public void RemoveSparkline(int row, int column)
        {
            ISparklineGroup g; ISparkline s;
            GetSparkline(row, column, out g, out s);
            if (s == null) return;
            g.Remove(s);
            if (g.Count == 0) Remove(g);
            sheet.Changed();
        }

        public IEnumerator<ISparklineGroup> GetEnumerator() { return groups.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }

        /// <summary>Each group's renderer draws each of its sparklines into its cell.</summary>
        internal void Paint(Graphics g, Func<int, int, Rectangle> cellRectangle)
        {
            foreach (var group in groups.ToArray())
            {
                if (group.Renderer == null) continue;
                for (int i = 0; i < group.Count; i++)
                {
                    var item = group[i];
                    var excel = item as ExcelSparkline;
                    if (excel != null) excel.Owner = sheet;
                    var r = cellRectangle(item.Row, item.Column);
                    if (r.IsEmpty) continue;
                    var state = g.Save();
                    g.SetClip(r);
                    group.Renderer.PaintSparkline(g, r, new Sparkline { Setting = group.Setting, Data = item });
                    g.Restore(state);
                }
            }
        }
    }

    /// <summary>A sparkline over a block of cells, given as a formula (A1 or R1C1, relative to the sparkline's own cell).</summary>
    public partial class ExcelSparkline : ISparkline
    {
        int row, column;
        string formula;

        public ExcelSparkline() { }

        /// <summary>The sheet whose container holds the sparkline's group; its formula is read there.</summary>
        internal SheetView Owner { get; set; }
        internal ExcelSparkline(int row, int column, string formula) { this.row = row; this.column = column; this.formula = formula; }

        public int Row { get { return row; } set { row = value; OnUpdated(); } }
        public int Column { get { return column; } set { column = value; OnUpdated(); } }
        public string Formula { get { return formula; } set { formula = value; OnUpdated(); } }

        public event EventHandler Updated;
        internal void OnUpdated() { var h = Updated; if (h != null) h(this, EventArgs.Empty); }

        static readonly Regex R1C1 = new Regex(@"^R(\[-?\d+\]|\d+)?C(\[-?\d+\]|\d+)?$", RegexOptions.IgnoreCase);

        /// <summary>The block the formula names, worked out from the sparkline's present cell; null when it names none.</summary>
        internal SheetCellRange DataRange(SheetView owner)
        {
            if (string.IsNullOrEmpty(formula) || owner == null) return null;
            var text = formula.TrimStart('=');
            var sheet = owner;
            int bang = text.LastIndexOf('!');
            if (bang >= 0)
            {
                sheet = owner.FindSheet(text.Substring(0, bang).Trim('\''));
                if (sheet == null) return null;
                text = text.Substring(bang + 1);
            }
            var parts = text.Split(':');
            int r1, c1, r2, c2;
            if (!Cell(parts[0], out r1, out c1)) return null;
            if (parts.Length == 1) { r2 = r1; c2 = c1; }
            else if (parts.Length != 2 || !Cell(parts[1], out r2, out c2)) return null;
            return new SheetCellRange(sheet, Math.Min(r1, r2), Math.Min(c1, c2), Math.Abs(r2 - r1) + 1, Math.Abs(c2 - c1) + 1);
        }

        bool Cell(string text, out int r, out int c)
        {
            r = c = 0;
            text = text.Trim();
            var m = R1C1.Match(text);
            if (m.Success)
            {
                r = SheetView.Part(m.Groups[1].Value, row);
                c = SheetView.Part(m.Groups[2].Value, column);
                return true;
            }
            return FarPoint.CalcEngine.Formula.TryParseCell(text, out r, out c);
        }

        /// <summary>The numbers of the data block in order (empty or text cells give null).</summary>
        internal List<double?> Values(SheetView owner)
        {
            var list = new List<double?>();
            var range = DataRange(owner);
            if (range == null) return list;
            for (int r = range.Row; r < range.Row + range.RowCount; r++)
                for (int c = range.Column; c < range.Column + range.ColumnCount; c++)
                {
                    var v = range.SheetView.GetValue(r, c);
                    list.Add(v != null && CellType.BaseCellType.IsNumeric(v) ? (double?)Convert.ToDouble(v) : null);
                }
            return list;
        }
    }

    /// <summary>The look of a group of line, column or win/loss sparklines.</summary>
    public partial class ExcelSparklineSetting : ISparklineSetting
    {
        public ExcelSparklineSetting()
        {
            SeriesColor = Color.FromArgb(36, 64, 98);
            NegativeColor = Color.FromArgb(128, 0, 0);
            MarkersColor = HighMarkerColor = LowMarkerColor = FirstMarkerColor = LastMarkerColor = Color.FromArgb(36, 64, 98);
            DisplayEmptyCellsAs = EmptyValueStyle.Gaps;
        }

        public Color SeriesColor { get; set; }
        public Color NegativeColor { get; set; }
        public Color MarkersColor { get; set; }
        public Color HighMarkerColor { get; set; }
        public Color LowMarkerColor { get; set; }
        public Color FirstMarkerColor { get; set; }
        public Color LastMarkerColor { get; set; }
        public bool ShowHigh { get; set; }
        public bool ShowLow { get; set; }
        public bool ShowNegative { get; set; }
        public bool ShowFirst { get; set; }
        public bool ShowLast { get; set; }
        public bool ShowMarkers { get; set; }
        public bool DateAxis { get; set; }
        public bool DisplayXAxis { get; set; }
        public bool RightToLeft { get; set; }
        public bool DisplayHidden { get; set; }
        public EmptyValueStyle DisplayEmptyCellsAs { get; set; }
        public SparklineAxisMinMax MinAxisType { get; set; }
        public SparklineAxisMinMax MaxAxisType { get; set; }
        public double ManualMin { get; set; }
        public double ManualMax { get; set; }

        internal ExcelSparklineSetting Copy() { return (ExcelSparklineSetting)MemberwiseClone(); }
    }

    /// <summary>Line, column or win/loss sparklines that share a setting and a renderer.</summary>
    public partial class ExcelSparklineGroup : ISparklineGroup
    {
        readonly List<ISparkline> items = new List<ISparkline>();
        ISparklineSetting setting = new ExcelSparklineSetting();
        ISparklineRenderer renderer = new LineSparklineRenderer();

        public ExcelSparklineGroup() { }
        internal ExcelSparklineGroup(ExcelSparklineSetting setting, ISparklineRenderer renderer) { this.setting = setting; this.renderer = renderer; }

        internal SheetView Sheet { get; set; }

        public int Count { get { return items.Count; } }
        public ISparkline this[int index] { get { return items[index]; } }
        public ISparklineSetting Setting { get { return setting; } set { setting = value; OnUpdated(); } }
        public ISparklineRenderer Renderer { get { return renderer; } set { renderer = value; OnUpdated(); } }

        public void Add(ISparkline item)
        {
            items.Add(item);
            var line = item as ExcelSparkline;
            if (line != null && Sheet != null) line.Owner = Sheet;
            item.Updated += Item_Updated;
            var h = ItemAdded; if (h != null) h(this, new ItemEventArgs(item));
            OnUpdated();
        }

        public bool Remove(ISparkline item)
        {
            if (!items.Remove(item)) return false;
            item.Updated -= Item_Updated;
            var h = ItemRemoved; if (h != null) h(this, new ItemEventArgs(item));
            OnUpdated();
            return true;
        }

        void Item_Updated(object sender, EventArgs e)
        {
            var h = ItemUpdated; if (h != null) h(this, new ItemEventArgs(sender));
            OnUpdated();
        }

        void OnUpdated() { var h = Updated; if (h != null) h(this, EventArgs.Empty); }

        public event EventHandler ClearItems;
        public event ItemEventHandler ItemAdded;
        public event ItemEventHandler ItemRemoved;
        public event ItemEventHandler ItemUpdated;
        public event EventHandler Updated;

        public IEnumerator<ISparkline> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }

        /// <summary>
        /// Reads the group's data the other way: when each sparkline reads one row of a common block, each now reads one
        /// column of it, and back. Nothing changes when the block has not as many columns (or rows) as the group has sparklines.
        /// </summary>
        public void SwitchRowColumn()
        {
            var ranges = new List<SheetCellRange>();
            foreach (ExcelSparkline s in items) { var r = s.DataRange(Sheet); if (r == null) return; ranges.Add(r); }
            if (ranges.Count == 0) return;
            int top = int.MaxValue, left = int.MaxValue, bottom = -1, right = -1;
            foreach (var r in ranges)
            {
                top = Math.Min(top, r.Row); left = Math.Min(left, r.Column);
                bottom = Math.Max(bottom, r.Row + r.RowCount - 1); right = Math.Max(right, r.Column + r.ColumnCount - 1);
            }
            int rows = bottom - top + 1, columns = right - left + 1;
            bool byRow = ranges.TrueForAll(r => r.RowCount == 1);
            if ((byRow ? columns : rows) != items.Count) return;
            var sheetName = ranges[0].SheetView.SheetName;
            for (int i = 0; i < items.Count; i++)
                ((ExcelSparkline)items[i]).Formula = byRow
                    ? Reference(sheetName, top, left + i, rows, 1)
                    : Reference(sheetName, top + i, left, 1, columns);
        }

        internal static string Reference(string sheetName, int row, int column, int rowCount, int columnCount)
        {
            return sheetName + "!" + Reference(row, column, rowCount, columnCount);
        }

        /// <summary>A block as an absolute A1 reference: "$A$1", or "$A$1:$B$2".</summary>
        internal static string Reference(int row, int column, int rowCount, int columnCount)
        {
            string a = "$" + SheetView.ColumnName(column) + "$" + (row + 1);
            if (rowCount > 1 || columnCount > 1) a += ":$" + SheetView.ColumnName(column + columnCount - 1) + "$" + (row + rowCount);
            return a;
        }

        /// <summary>Opens the dialog that makes new sparklines of the type from a data range and a location range.</summary>
        public static System.Windows.Forms.Form ShowSelectDataForm(System.Windows.Forms.Form parentForm, FpSpread spread, SparklineType type)
        {
            return Show(parentForm, new UI.ExcelSparklineSelectDataForm(spread, type));
        }

        /// <summary>Opens the dialog on a group: its data and location ranges (or, with isDateAxis, its date range) can be changed.</summary>
        public static System.Windows.Forms.Form ShowSelectDataForm(System.Windows.Forms.Form parentForm, FpSpread spread, ExcelSparklineGroup group, bool isDateAxis)
        {
            return Show(parentForm, new UI.ExcelSparklineSelectDataForm(spread, group, isDateAxis));
        }

        /// <summary>Opens the dialog on one sparkline: its data range can be changed.</summary>
        public static System.Windows.Forms.Form ShowSelectDataForm(System.Windows.Forms.Form parentForm, FpSpread spread, ExcelSparkline sparkline)
        {
            return Show(parentForm, new UI.ExcelSparklineSelectDataForm(spread, sparkline));
        }

        static System.Windows.Forms.Form Show(System.Windows.Forms.Form parentForm, System.Windows.Forms.Form form)
        {
            form.Show(parentForm);
            return form;
        }
    }
}
