// Stand-in for an outside library (FarPoint.* grid) that can't be had: the grid's own dialog that makes and edits line, column and win/loss sparklines.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread.Chart;

namespace FarPoint.Win.Spread.UI
{
    /// <summary>
    /// Data range and location range of new sparklines (or of a group, or the data range of one sparkline, or a group's
    /// date range). A location of n cells takes n rows (or n columns) of the data range, one per sparkline.
    /// </summary>
    public partial class ExcelSparklineSelectDataForm : ModelessForm
    {
        readonly FpSpread spread;
        readonly SparklineType type;
        readonly ExcelSparklineGroup group;
        readonly ExcelSparkline single;
        readonly bool dateAxis;
        readonly ModelessTextBox dataBox = new ModelessTextBox { Name = "DataRangeTextBox" };
        readonly ModelessTextBox locationBox = new ModelessTextBox { Name = "LocationRangeTextBox" };

        public ExcelSparklineSelectDataForm(FpSpread spread, SparklineType type) : this(spread, type, null, null, false)
        {
            var selections = spread.ActiveSheet.GetSelections();
            if (selections.Length > 0) dataBox.Text = GetFormula(GetSheetCellRangeArray(spread.ActiveSheet, selections), false);
        }

        public ExcelSparklineSelectDataForm(FpSpread spread, ExcelSparklineGroup group, bool isDateAxis)
            : this(spread, Kind(group), group, null, isDateAxis)
        {
            if (isDateAxis) return;
            var data = new List<string>(); var places = new List<string>();
            foreach (ExcelSparkline s in group)
            {
                var r = s.DataRange(group.Sheet ?? spread.ActiveSheet);
                if (r != null) data.Add(GetFormula(r.SheetView, r).TrimStart('='));
                places.Add(GetFormula(spread.ActiveSheet, new Model.CellRange(s.Row, s.Column, 1, 1)).TrimStart('='));
            }
            dataBox.Text = "=" + string.Join(",", data.ToArray());
            locationBox.Text = "=" + string.Join(",", places.ToArray());
        }

        public ExcelSparklineSelectDataForm(FpSpread spread, ExcelSparkline sparkline)
            : this(spread, SparklineType.Line, null, sparkline, false)
        {
            var r = sparkline.DataRange(spread.ActiveSheet);
            if (r != null) dataBox.Text = GetFormula(r.SheetView, r);
            locationBox.Text = GetFormula(spread.ActiveSheet, new Model.CellRange(sparkline.Row, sparkline.Column, 1, 1));
            locationBox.Enabled = false;
        }

        ExcelSparklineSelectDataForm(FpSpread spread, SparklineType type, ExcelSparklineGroup group, ExcelSparkline single, bool dateAxis)
            : base(spread)
        {
            this.spread = spread; this.type = type; this.group = group; this.single = single; this.dateAxis = dateAxis;
            Text = dateAxis ? "Sparkline Date Range" : single != null ? "Edit Sparkline Data" : group != null ? "Edit Sparklines" : "Create Sparklines";
            var dataLabel = new Label { Text = dateAxis ? "Date range:" : "Data Range:", Location = new Point(12, 15), AutoSize = true };
            dataBox.SetBounds(110, 12, 260, 22);
            var locationLabel = new Label { Text = "Location Range:", Location = new Point(12, 47), AutoSize = true, Visible = !dateAxis };
            locationBox.SetBounds(110, 44, 260, 22);
            locationBox.Visible = !dateAxis;
            var ok = new Button { Name = "OK", Text = "OK", Location = new Point(214, 80) };
            var cancel = new Button { Name = "Cancel", Text = "Cancel", Location = new Point(295, 80) };
            ok.Click += OK_Click;
            cancel.Click += (s, e) => Close();
            foreach (var box in new[] { dataBox, locationBox })
            {
                var b = box;
                b.Enter += (s, e) => { ActivatingTextBox = b.TextBox; };
                b.SelectButtonClick += (s, e) => { ActivatingTextBox = b.TextBox; TransformToCompactMode(); OnActivatingTextBoxEnter(); };
            }
            Controls.AddRange(new Control[] { dataLabel, dataBox, locationLabel, locationBox, ok, cancel });
            ClientSize = new Size(384, 114);
            AcceptButton = ok; CancelButton = cancel;
            FormClosed += (s, e) => spread.ActiveSheet.ClearSelection();
        }

        static SparklineType Kind(ExcelSparklineGroup group)
        {
            return group.Renderer is ColumnSparklineRenderer ? SparklineType.Column : group.Renderer is WinLossSparklineRenderer ? SparklineType.WinLoss : SparklineType.Line;
        }

        protected override void OnSelectionChanged(Model.CellRange cellRange, Model.CellRange[] allSelectedCellRanges)
        {
            UpdateSelectionCellRange(spread.ActiveSheet, allSelectedCellRanges);
        }

        void OK_Click(object sender, EventArgs e)
        {
            try
            {
                Apply();
                Close();
            }
            catch (Exception)
            {
                MessageBox.Show(this, "Input is not valid", Text);
            }
        }

        void Apply()
        {
            var data = ParseCellRanges(dataBox.Text, true);
            if (dateAxis)
            {
                ((ExcelSparklineSetting)group.Setting).DateAxis = true;
                return;
            }
            if (single != null)
            {
                if (data.Count != 1) throw new FormatException();
                single.Formula = Formula(data[0]);
                return;
            }
            var places = new List<SheetCellRange>();
            foreach (var r in ParseCellRanges(locationBox.Text, true))
                for (int i = 0; i < r.RowCount; i++)
                    for (int k = 0; k < r.ColumnCount; k++)
                        places.Add(new SheetCellRange(r.SheetView, r.Row + i, r.Column + k, 1, 1));
            var ranges = Split(data, places.Count);
            var target = group != null
                ? new ExcelSparklineGroup(((ExcelSparklineSetting)group.Setting), group.Renderer)
                : new ExcelSparklineGroup(new ExcelSparklineSetting(), type == SparklineType.Column ? (ISparklineRenderer)new ColumnSparklineRenderer()
                    : type == SparklineType.WinLoss ? (ISparklineRenderer)new WinLossSparklineRenderer() : new LineSparklineRenderer());
            for (int i = 0; i < places.Count; i++)
                target.Add(new ExcelSparkline(places[i].Row, places[i].Column, Formula(ranges[i])));
            if (group != null) spread.ActiveSheet.SparklineContainer.Remove(group);
            spread.ActiveSheet.SparklineContainer.Add(target);
        }

        /// <summary>One data range per location: as many ranges as given, or the rows (else the columns) of a single block.</summary>
        static List<SheetCellRange> Split(List<SheetCellRange> data, int count)
        {
            if (count == 0) throw new FormatException();
            if (data.Count == count) return data;
            if (data.Count != 1) throw new FormatException();
            var d = data[0];
            var list = new List<SheetCellRange>();
            if (count == 1) list.Add(d);
            else if (d.RowCount == count) for (int i = 0; i < count; i++) list.Add(new SheetCellRange(d.SheetView, d.Row + i, d.Column, 1, d.ColumnCount));
            else if (d.ColumnCount == count) for (int i = 0; i < count; i++) list.Add(new SheetCellRange(d.SheetView, d.Row, d.Column + i, d.RowCount, 1));
            else throw new FormatException();
            return list;
        }

        static string Formula(SheetCellRange r)
        {
            return ExcelSparklineGroup.Reference(r.SheetView.SheetName, r.Row, r.Column, r.RowCount, r.ColumnCount);
        }
    }
}
