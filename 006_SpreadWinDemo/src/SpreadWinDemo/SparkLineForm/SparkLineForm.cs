/*
 * Drives a spreadsheet demo of in-cell charts through one menu. Whenever the top menu opens, its
 * DropDownOpening handler looks up the sparkline and group at the active cell. It stores them in
 * spGroup and spLine and enables only the items that suit that chart kind. The other click
 * handlers read or change spGroup's setting and then call Invalidate so the grid repaints.
 * Creating charts and editing their data go through the ShowSelectDataForm dialogs of the
 * sparkline group classes. On load the form adds callout shapes and binds one shared bullet-chart
 * group over seven data rows.
 */
using System;
using System.Drawing;
using System.IO.IsolatedStorage;
using System.Windows.Forms;
using System.Xml.Serialization;

using FarPoint.Win.Spread;
using FarPoint.Win.Spread.Model;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Chart;
using FarPoint.Win.Spread.DrawingSpace;
using SpreadWinDemo.SparkLineFormEditCustomAxis;


namespace SpreadWinDemo.SparkLineForm
{
    public partial class SparkLineForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Group of the active cell's sparkline, set each time the top menu opens. It is null when
        /// that cell has no sparkline. Every menu handler below works on this value, so they rely
        /// on the menu having been opened first.
        /// </summary>
        ISparklineGroup spGroup;
        /// <summary>
        /// Sparkline at the active cell, captured together with spGroup. Its runtime type
        /// (Excel-style or bullet chart) decides which menu items are enabled.
        /// </summary>
        ISparkline spLine;
        /// <summary>
        /// The single bullet-chart group shared by all rows that BindSparklineInRow binds. It is
        /// created on the first call and reused afterwards.
        /// </summary>
        BulletChartSparklineGroup _bullGroup = null;
        /// <summary>
        /// Chains to the parameterless constructor, so InitializeComponent has already built the
        /// sheets before the requested sheet index is applied.
        /// </summary>
        public SparkLineForm(int activeSheetIndex)
            : this()
        {
            FpSpread1.ActiveSheetIndex = activeSheetIndex;
        }
        public SparkLineForm()
        {
            InitializeComponent();
        }
        /// <summary>
        /// Opens the data-selection dialog for a new line sparkline. The Column and Win/Loss
        /// handlers differ only in the SparklineType they pass.
        /// </summary>
        private void LineSparklineToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ExcelSparklineGroup.ShowSelectDataForm(this, FpSpread1, SparklineType.Line);
        }

        private void ColumnSparklineToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ExcelSparklineGroup.ShowSelectDataForm(this, FpSpread1, SparklineType.Column);
        }

        private void WinLossSparklineToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ExcelSparklineGroup.ShowSelectDataForm(this, FpSpread1, SparklineType.WinLoss);
        }

        /// <summary>
        /// Edits the data of the whole group. The dialog overload is chosen by the group's runtime
        /// type, and a null spGroup matches neither branch, so nothing happens.
        /// </summary>
        private void EditGroupDataToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (spGroup is ExcelSparklineGroup)
            {
                // Passes false as the last argument. AxisDateToolStripMenuItem_Click makes the
                // same call with true.
                ExcelSparklineGroup.ShowSelectDataForm(this, FpSpread1, spGroup as ExcelSparklineGroup, false);
            }
            else if (spGroup is BulletChartSparklineGroup)
            {
                BulletChartSparklineGroup.ShowSelectDataForm(this, FpSpread1, spGroup);
            }
        }

        /// <summary>
        /// Edits only the active cell's sparkline. A bullet sparkline also receives its group's
        /// setting, so the dialog starts from the current appearance.
        /// </summary>
        private void EditSparklineToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (spLine is ExcelSparkline)
            {
                ExcelSparklineGroup.ShowSelectDataForm(this, FpSpread1, spLine as ExcelSparkline);
            }
            else if (spLine is BulletChartSparkline)
            {
                BulletChartSparklineGroup.ShowSelectDataForm(this, FpSpread1, spLine, spGroup.Setting);
            }
        }

        /// <summary>
        /// Casts without checking; it is reachable only while the menu has this item enabled, which
        /// happens just for Excel-style sparklines.
        /// </summary>
        private void SwitchRowColumnToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineGroup)spGroup).SwitchRowColumn();
        }

        /// <summary>
        /// Recolors the whole group. Excel-style settings keep their color in SeriesColor and
        /// bullet settings keep it in Color, so both the read and the write branch on the setting
        /// type.
        /// </summary>
        private void ColorToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ColorDialog colorDialog1 = new ColorDialog();
            // Color.Empty stays the preselected color if the setting is neither known type. The
            // dialog is still shown, but its result is not written anywhere.
            Color sc = Color.Empty;
            if (spGroup.Setting is ExcelSparklineSetting)
            {
                sc = ((ExcelSparklineSetting)spGroup.Setting).SeriesColor;
            }
            else if (spGroup.Setting is BulletChartSparklineSetting)
            {
                sc = ((BulletChartSparklineSetting)spGroup.Setting).Color;
            }
            colorDialog1.AnyColor = true;
            // Preloads the current color so the dialog opens on it. Cancelling leaves the setting
            // untouched.
            colorDialog1.Color = sc;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
            {
                if (spGroup.Setting is ExcelSparklineSetting)
                {
                    ((ExcelSparklineSetting)spGroup.Setting).SeriesColor = colorDialog1.Color;
                }
                else if (spGroup.Setting is BulletChartSparklineSetting)
                {
                    ((BulletChartSparklineSetting)spGroup.Setting).Color = colorDialog1.Color;
                }
                // Settings changes do not repaint by themselves here, so every handler ends with
                // Invalidate to redraw the charts.
                FpSpread1.Invalidate();
            }
        }

        /// <summary>
        /// Each marker toggle flips one Show flag on the shared group setting. All sparklines in
        /// the group change together.
        /// </summary>
        private void HighPointToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).ShowHigh = !((ExcelSparklineSetting)spGroup.Setting).ShowHigh;
            FpSpread1.Invalidate();
        }

        private void LowPointToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).ShowLow = !((ExcelSparklineSetting)spGroup.Setting).ShowLow;
            FpSpread1.Invalidate();
        }

        private void NegativePointToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).ShowNegative = !((ExcelSparklineSetting)spGroup.Setting).ShowNegative;
            FpSpread1.Invalidate();
        }

        private void FirstPointToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).ShowFirst = !((ExcelSparklineSetting)spGroup.Setting).ShowFirst;
            FpSpread1.Invalidate();

        }

        private void LastPointToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).ShowLast = !((ExcelSparklineSetting)spGroup.Setting).ShowLast;
            FpSpread1.Invalidate();

        }

        private void MarkersToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).ShowMarkers = !((ExcelSparklineSetting)spGroup.Setting).ShowMarkers;
            FpSpread1.Invalidate();
        }

        /// <summary>
        /// Same pattern as the other marker-color handlers: show the current color, then write the
        /// choice back only when the user confirms with OK.
        /// </summary>
        private void NegativePointsColorToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ColorDialog colorDialog1 = new ColorDialog();
            Color sc = ((ExcelSparklineSetting)spGroup.Setting).NegativeColor;
            colorDialog1.AnyColor = true;
            colorDialog1.Color = sc;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
            {
                ((ExcelSparklineSetting)spGroup.Setting).NegativeColor = colorDialog1.Color;
                FpSpread1.Invalidate();
            }
        }

        private void MarkersColorToolStripMenuItem2_Click(object sender, EventArgs e)
        {
            ColorDialog colorDialog1 = new ColorDialog();
            Color sc = ((ExcelSparklineSetting)spGroup.Setting).MarkersColor;
            colorDialog1.AnyColor = true;
            colorDialog1.Color = sc;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
            {
                ((ExcelSparklineSetting)spGroup.Setting).MarkersColor = colorDialog1.Color;
                FpSpread1.Invalidate();
            }
        }

        private void HighPointColorToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            ColorDialog colorDialog1 = new ColorDialog();
            Color sc = ((ExcelSparklineSetting)spGroup.Setting).HighMarkerColor;
            colorDialog1.AnyColor = true;
            colorDialog1.Color = sc;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
            {
                ((ExcelSparklineSetting)spGroup.Setting).HighMarkerColor = colorDialog1.Color;
                FpSpread1.Invalidate();
            }

        }

        private void LowPointColorToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            ColorDialog colorDialog1 = new ColorDialog();
            Color sc = ((ExcelSparklineSetting)spGroup.Setting).LowMarkerColor;
            colorDialog1.AnyColor = true;
            colorDialog1.Color = sc;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
            {
                ((ExcelSparklineSetting)spGroup.Setting).LowMarkerColor = colorDialog1.Color;
                FpSpread1.Invalidate();
            }

        }

        private void FirstPointColorToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            ColorDialog colorDialog1 = new ColorDialog();
            Color sc = ((ExcelSparklineSetting)spGroup.Setting).FirstMarkerColor;
            colorDialog1.AnyColor = true;
            colorDialog1.Color = sc;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
            {
                ((ExcelSparklineSetting)spGroup.Setting).FirstMarkerColor = colorDialog1.Color;
                FpSpread1.Invalidate();
            }
        }

        private void LastPointColorToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            ColorDialog colorDialog1 = new ColorDialog();
            Color sc = ((ExcelSparklineSetting)spGroup.Setting).LastMarkerColor;
            colorDialog1.AnyColor = true;
            colorDialog1.Color = sc;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
            {
                ((ExcelSparklineSetting)spGroup.Setting).LastMarkerColor = colorDialog1.Color;
                FpSpread1.Invalidate();
            }
        }

        /// <summary>
        /// Switches the group back to a general (non-date) horizontal axis. The Date item instead
        /// goes through a dialog.
        /// </summary>
        private void AxisGeneralToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).DateAxis = false;
            FpSpread1.Invalidate();
        }

        private void AxisDateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Reopens the group's data dialog with true as the last argument; whatever it sets
            // happens inside that dialog.
            ExcelSparklineGroup.ShowSelectDataForm(this, FpSpread1, spGroup as ExcelSparklineGroup, true);
            FpSpread1.Invalidate();

        }

        private void ShowAxisToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).DisplayXAxis = !((ExcelSparklineSetting)spGroup.Setting).DisplayXAxis;
            FpSpread1.Invalidate();
        }

        private void PlotDataRightToLeftToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).RightToLeft = !((ExcelSparklineSetting)spGroup.Setting).RightToLeft;
            FpSpread1.Invalidate();
        }

        /// <summary>
        /// Individual, Group and Custom are the three vertical-minimum modes. The matching dropdown
        /// shows a check mark on exactly one of them.
        /// </summary>
        private void MinimumAutomaticToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).MinAxisType = SparklineAxisMinMax.Individual;
            FpSpread1.Invalidate();

        }

        private void MinimumSameToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).MinAxisType = SparklineAxisMinMax.Group;
            FpSpread1.Invalidate();
        }

        /// <summary>
        /// A custom minimum is read as text from the EditCustomAxis dialog. The try block swallows
        /// any exception, so bad input leaves both ManualMin and MinAxisType as they were.
        /// </summary>
        private void MinimumCustomToolStripMenuItem_Click(object sender, EventArgs e)
        {
            try
            {
                // The dialog is prefilled with the current ManualMin, formatted by ToString in the
                // current culture.
                EditCustomAxis editAxisDialog = new EditCustomAxis("Specify Custom Axis Minimum", ((ExcelSparklineSetting)spGroup.Setting).ManualMin.ToString());
                if (editAxisDialog.ShowDialog(this) == DialogResult.OK)
                {
                    ((ExcelSparklineSetting)spGroup.Setting).ManualMin = Convert.ToDouble(editAxisDialog.textBox1.Text);
                    ((ExcelSparklineSetting)spGroup.Setting).MinAxisType = SparklineAxisMinMax.Custom;
                    FpSpread1.Invalidate();
                }
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Mirrors the minimum handlers for the vertical-axis maximum.
        /// </summary>
        private void MaximumAutomaticToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).MaxAxisType = SparklineAxisMinMax.Individual;
            FpSpread1.Invalidate();
        }

        private void MaximumSameToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).MaxAxisType = SparklineAxisMinMax.Group;
            FpSpread1.Invalidate();
        }

        /// <summary>
        /// Same flow as the custom minimum: parse first, then switch MaxAxisType to Custom only if
        /// parsing succeeded.
        /// </summary>
        private void MaximumCustomToolStripMenuItem_Click(object sender, EventArgs e)
        {
            try
            {
                EditCustomAxis editAxisDialog = new EditCustomAxis("Specify Custom Axis Maximum", ((ExcelSparklineSetting)spGroup.Setting).ManualMax.ToString());
                if (editAxisDialog.ShowDialog(this) == DialogResult.OK)
                {
                    ((ExcelSparklineSetting)spGroup.Setting).ManualMax = Convert.ToDouble(editAxisDialog.textBox1.Text);
                    ((ExcelSparklineSetting)spGroup.Setting).MaxAxisType = SparklineAxisMinMax.Custom;
                    FpSpread1.Invalidate();
                }
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Groups the sparklines in the first selected range together with the active cell's
        /// sparkline. The menu enables this only when the selection holds a sparkline from another
        /// group.
        /// </summary>
        private void GroupSparklinesToolStripMenuItem_Click(object sender, EventArgs e)
        {
            FpSpread1.ActiveSheet.ActiveCell.GroupSparkline(FpSpread1.ActiveSheet.GetSelection(0));
        }
        /// <summary>
        /// Splits the sparklines in the first selected range out of their group. The menu enables
        /// this only for Excel-style groups with more than one member.
        /// </summary>
        private void UngroupSparklinesToolStripMenuItem_Click(object sender, EventArgs e)
        {
            FpSpread1.ActiveSheet.UngroupSparkline(FpSpread1.ActiveSheet.GetSelection(0));

        }

        /// <summary>
        /// Removes every sparkline inside the first selected range. With no selection, it falls
        /// back to a 1x1 range at the active cell.
        /// </summary>
        private void ClearSparklinesToolStripMenuItem_Click(object sender, EventArgs e)
        {
            FarPoint.Win.Spread.Model.CellRange range = FpSpread1.ActiveSheet.GetSelection(0);
            if (range == null)
                range = new FarPoint.Win.Spread.Model.CellRange(FpSpread1.ActiveSheet.ActiveRowIndex,
                    FpSpread1.ActiveSheet.ActiveColumnIndex, 1, 1);
            // The bounds are half-open. A range starting at row 4, column 10 with 2 rows and 1
            // column clears cells (4,10) and (5,10).
            for (int i = range.Row; i < range.Row + range.RowCount; i++)
            {
                for (int j = range.Column; j < range.Column + range.ColumnCount; j++)
                {
                    FpSpread1.ActiveSheet.SparklineContainer.RemoveSparkline(i, j);
                }

            }
        }
        /// <summary>
        /// Runs before the top menu shows. It refreshes spGroup and spLine from the active cell,
        /// then sets each item's enabled state from the sparkline kind, the group size and the
        /// selection.
        /// </summary>
        private void SparklineToolStripMenuItem_DropDownOpening(object sender, EventArgs e)
        {
            FarPoint.Win.Spread.Model.CellRange range = FpSpread1.ActiveSheet.GetSelection(0);
            if (range == null)
                range = new FarPoint.Win.Spread.Model.CellRange(
                    FpSpread1.ActiveSheet.ActiveRowIndex,
                    FpSpread1.ActiveSheet.ActiveColumnIndex, 1, 1);
            // The lookup uses the active cell, not the selection. The range computed above is used
            // only for the Group scan further down.
            FpSpread1.ActiveSheet.SparklineContainer.GetSparkline(
            FpSpread1.ActiveSheet.ActiveCell.Row.Index,
            FpSpread1.ActiveSheet.ActiveCell.Column.Index,
            out spGroup, out spLine);
            // No sparkline at the active cell leaves only New usable.
            if (spLine == null)
            {
                EditToolStripMenuItem.Enabled = false;
                EditSparklineToolStripMenuItem.Enabled = false;
                HiddenEmptyCellsToolStripMenuItem.Enabled = false;
                HiddenEmptyCellsToolStripMenuItem.AllowDrop = false;
                HiddenEmptyCellsToolStripMenuItem.Visible = true;
                SwitchRowColumnToolStripMenuItem.Enabled = false;
                ColorToolStripMenuItem.Enabled = false;
                MarkersToolStripMenuItem.Enabled = false;
                MarkerColorsToolStripMenuItem.Enabled = false;
                AxisToolStripMenuItem.Enabled = false;
                GroupSparklinesToolStripMenuItem.Enabled = false;
                ClearSparklinesToolStripMenuItem.Enabled = false;
            }
            else if (spLine is ExcelSparkline)
            {
                // Excel-style sparklines support every editing item. Group is set again after the
                // scan below, so this value is overwritten.
                EditToolStripMenuItem.Enabled = true;
                EditSparklineToolStripMenuItem.Enabled = true;
                HiddenEmptyCellsToolStripMenuItem.Enabled = true;
                HiddenEmptyCellsToolStripMenuItem.AllowDrop = true;
                HiddenEmptyCellsToolStripMenuItem.Visible = true;
                SwitchRowColumnToolStripMenuItem.Enabled = true;
                ColorToolStripMenuItem.Enabled = true;
                MarkersToolStripMenuItem.Enabled = true;
                MarkerColorsToolStripMenuItem.Enabled = true;
                AxisToolStripMenuItem.Enabled = true;
                GroupSparklinesToolStripMenuItem.Enabled = true;
                ClearSparklinesToolStripMenuItem.Enabled = true;

            }
            else if (spLine is BulletChartSparkline)
            {
                // Bullet sparklines allow only data editing, color and clear. The
                // hidden/empty-cells item is also hidden, because its handlers only act on
                // Excel-style settings.
                EditToolStripMenuItem.Enabled = true;
                EditSparklineToolStripMenuItem.Enabled = true;
                HiddenEmptyCellsToolStripMenuItem.Enabled = false;
                HiddenEmptyCellsToolStripMenuItem.AllowDrop = false;
                HiddenEmptyCellsToolStripMenuItem.Visible = false;
                SwitchRowColumnToolStripMenuItem.Enabled = false;
                ColorToolStripMenuItem.Enabled = true;
                MarkersToolStripMenuItem.Enabled = false;
                MarkerColorsToolStripMenuItem.Enabled = false;
                AxisToolStripMenuItem.Enabled = false;
                GroupSparklinesToolStripMenuItem.Enabled = false;
                // Disables Ungroup for bullet groups. The group-size check below can re-enable
                // Edit Group Data but never Ungroup for this type.
                UngroupSparklinesToolStripMenuItem.Enabled = false;
                ClearSparklinesToolStripMenuItem.Enabled = true;
            }
            // Single-member groups have nothing to edit or ungroup as a group. For example, the
            // stock line sparkline alone in its group disables both items.
            if (spGroup == null || (spGroup is BulletChartSparklineGroup && ((BulletChartSparklineGroup)spGroup).Count == 1)
                || (spGroup is ExcelSparklineGroup && ((ExcelSparklineGroup)spGroup).Count == 1))
            {
                EditGroupDataToolStripMenuItem.Enabled = false;
                UngroupSparklinesToolStripMenuItem.Enabled = false;
            }
            else
            {
                EditGroupDataToolStripMenuItem.Enabled = true;
                // Ungroup is re-enabled only for Excel-style groups. A bullet group keeps the
                // disabled state set above.
                if (spGroup is ExcelSparklineGroup)
                {
                    UngroupSparklinesToolStripMenuItem.Enabled = true;
                }
            }
            // Group is offered only if the selection holds a sparkline from a different group than
            // the active cell's.
            bool groupEnabled = false;
            if (spGroup != null)
            {
                ISparkline line = null;
                ISparklineGroup group = null;
                // Every cell except the active cell is examined. The inner loop breaks once a
                // match is found, and the outer loop then stops as well.
                for (int i = range.Row; i < range.Row + range.RowCount; i++)
                {
                    for (int j = range.Column; j < range.Column + range.ColumnCount; j++)
                    {
                        if (i != FpSpread1.ActiveSheet.ActiveRowIndex
                            || j != FpSpread1.ActiveSheet.ActiveColumnIndex)
                        {
                            // Overwrites the loop variables on every call, so they always describe
                            // the cell at (i, j).
                            FpSpread1.ActiveSheet.SparklineContainer.GetSparkline(i, j, out group, out line);
                            // Group is assumed non-null whenever a line was found. A cell already
                            // in spGroup does not count as a different group.
                            if (line == null || group.Equals(this.spGroup))
                            {
                                continue;
                            }
                            // Example: with K5:K6 selected and K5 active, cell (5,10) holds the
                            // line sparkline's group. That differs from the column group at K5, so
                            // Group becomes enabled.
                            groupEnabled = true;
                            break;
                        }
                    }
                    if (groupEnabled)
                        break;
                }
            }
            if (groupEnabled)
            {
                GroupSparklinesToolStripMenuItem.Enabled = true;
            }
            else
            {
                GroupSparklinesToolStripMenuItem.Enabled = false;
            }
        }
        /// <summary>
        /// Syncs the three empty-cell options with the setting like radio buttons. All three are
        /// cleared, then one is checked; any value other than Gaps or Zero shows as Connect.
        /// </summary>
        private void ShowEmptyCellsAsToolStripMenuItem_DropDownOpening(object sender, EventArgs e)
        {
            if (spGroup is ExcelSparklineGroup)
            {
                ExcelSparklineSetting setting = (ExcelSparklineSetting)spGroup.Setting;
                GapsToolStripMenuItem.Checked = false;
                ZeroToolStripMenuItem.Checked = false;
                ConnectToolStripMenuItem.Checked = false;
                if (setting.DisplayEmptyCellsAs == FarPoint.Win.Spread.Chart.EmptyValueStyle.Gaps)
                {
                    GapsToolStripMenuItem.Checked = true;
                }
                else if (setting.DisplayEmptyCellsAs == FarPoint.Win.Spread.Chart.EmptyValueStyle.Zero)
                {
                    ZeroToolStripMenuItem.Checked = true;
                }
                else
                {
                    ConnectToolStripMenuItem.Checked = true;
                }
            }
        }
        /// <summary>
        /// Mirrors DisplayHidden into the check mark before the submenu opens. Only Excel-style
        /// groups have that flag.
        /// </summary>
        private void HiddenEmptyCellsToolStripMenuItem_DropDownOpening(object sender, EventArgs e)
        {
            if (spGroup is ExcelSparklineGroup)
            {
                ShowDataInHiddenRowsAndColumnsToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).DisplayHidden;
            }
        }

        private void GapsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).DisplayEmptyCellsAs = FarPoint.Win.Spread.Chart.EmptyValueStyle.Gaps;
            FpSpread1.Invalidate();

        }

        private void ZeroToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).DisplayEmptyCellsAs = FarPoint.Win.Spread.Chart.EmptyValueStyle.Zero;
            FpSpread1.Invalidate();
        }

        private void ConnectToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ((ExcelSparklineSetting)spGroup.Setting).DisplayEmptyCellsAs = FarPoint.Win.Spread.Chart.EmptyValueStyle.Connect;
            FpSpread1.Invalidate();
        }

        private void ShowDataInHiddenRowsAndColumnsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (spGroup is ExcelSparklineGroup)
            {
                ((ExcelSparklineSetting)spGroup.Setting).DisplayHidden = !((ExcelSparklineSetting)spGroup.Setting).DisplayHidden;
                FpSpread1.Invalidate();
            }
        }

        /// <summary>
        /// Copies the six Show flags into the check marks so they match the group before the user
        /// toggles one.
        /// </summary>
        private void MarkersToolStripMenuItem_DropDownOpening(object sender, EventArgs e)
        {
            HighPointToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).ShowHigh;
            LowPointToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).ShowLow;
            NegativePointToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).ShowNegative;
            FirstPointToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).ShowFirst;
            LastPointToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).ShowLast;
            MarkersToolStripMenuItem1.Checked = ((ExcelSparklineSetting)spGroup.Setting).ShowMarkers;
            // The general Markers item applies only to line renderers. For column and win/loss
            // groups it stays disabled, while its check mark still shows the stored flag.
            if (spGroup.Renderer is LineSparklineRenderer)
            {
                MarkersToolStripMenuItem1.Enabled = true;
            }
            else
            {
                MarkersToolStripMenuItem1.Enabled = false;
            }
        }

        /// <summary>
        /// General and Date are kept mutually exclusive by deriving both checks from the single
        /// DateAxis flag.
        /// </summary>
        private void AxisToolStripMenuItem_DropDownOpening(object sender, EventArgs e)
        {
            if (spGroup is ExcelSparklineGroup)
            {
                AxisGeneralToolStripMenuItem.Checked = !((ExcelSparklineSetting)spGroup.Setting).DateAxis;
                AxisDateToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).DateAxis;
                ShowAxisToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).DisplayXAxis;
                PlotDataRightToLeftToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).RightToLeft;
            }

        }

        /// <summary>
        /// Checks exactly one of the three minimum modes, according to MinAxisType. The maximum
        /// dropdown does the same with MaxAxisType.
        /// </summary>
        private void VerticalAxisMinimumToolStripMenuItem_DropDownOpening(object sender, EventArgs e)
        {
            MinimumAutomaticToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).MinAxisType == SparklineAxisMinMax.Individual;
            MinimumSameToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).MinAxisType == SparklineAxisMinMax.Group;
            MinimumCustomToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).MinAxisType == SparklineAxisMinMax.Custom;
        }

        private void VerticalAxisMaximumToolStripMenuItem_DropDownOpening(object sender, EventArgs e)
        {
            MaximumAutomaticToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).MaxAxisType == SparklineAxisMinMax.Individual;
            MaximumSameToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).MaxAxisType == SparklineAxisMinMax.Group;
            MaximumCustomToolStripMenuItem.Checked = ((ExcelSparklineSetting)spGroup.Setting).MaxAxisType == SparklineAxisMinMax.Custom;
        }

        /// <summary>
        /// Load handler that adds the demo's drawing shapes and bullet charts after
        /// InitializeComponent has filled the sheet.
        /// </summary>
        private void V6Features_Load(object sender, System.EventArgs e)
        {
            // MultiRange lets the user select several ranges, but the menu handlers read only the
            // first one, GetSelection(0).
            FpSpread1.ActiveSheet.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange;

            // Five text callouts labelled First, High, Low, Negative and Last are placed at fixed
            // pixel bounds on the sheet. Each one is created, styled and added in turn, reusing
            // the rs variable.
            RectangleShape rs = new RectangleShape();
            rs.CanRenderText = true;
            rs.Text = "First";
            rs.Font = new Font("Tahoma", 11.25F);
            rs.BackColor = System.Drawing.SystemColors.Info;
            rs.ForeColor = System.Drawing.SystemColors.InfoText;
            // SetBounds takes x, y, width and height, so this label starts at (587, 373) and is 54
            // by 21 pixels.
            rs.SetBounds(587, 373, 54, 21);
            FpSpread1_Sheet1.AddShape(rs);

            rs = new RectangleShape();
            rs.CanRenderText = true;
            rs.Text = "High";
            rs.Font = new Font("Tahoma", 11.25F);
            rs.BackColor = System.Drawing.SystemColors.Info;
            rs.ForeColor = System.Drawing.SystemColors.InfoText;
            rs.SetBounds(657, 303, 54, 21);
            FpSpread1_Sheet1.AddShape(rs);


            rs = new RectangleShape();
            rs.CanRenderText = true;
            rs.Text = "Low";
            rs.Font = new Font("Tahoma", 11.25F);
            rs.BackColor = System.Drawing.SystemColors.Info;
            rs.ForeColor = System.Drawing.SystemColors.InfoText;
            rs.SetBounds(676, 387, 54, 21);
            FpSpread1_Sheet1.AddShape(rs);

            rs = new RectangleShape();
            rs.CanRenderText = true;
            rs.Text = "Negative";
            rs.Font = new Font("Tahoma", 11.25F);
            rs.BackColor = System.Drawing.SystemColors.Info;
            rs.ForeColor = System.Drawing.SystemColors.InfoText;
            rs.SetBounds(759, 387, 79, 21);
            FpSpread1_Sheet1.AddShape(rs);

            rs = new RectangleShape();
            rs.CanRenderText = true;
            rs.Text = "Last";
            rs.Font = new Font("Tahoma", 11.25F);
            rs.BackColor = System.Drawing.SystemColors.Info;
            rs.ForeColor = System.Drawing.SystemColors.InfoText;
            rs.SetBounds(775, 304, 54, 21);
            FpSpread1_Sheet1.AddShape(rs);

            // Five arrow lines link the callouts to their points. Which end carries the
            // ArrowAnchor cap, together with FlipHorizontal, sets the direction each arrow points.
            FarPoint.Win.Spread.DrawingSpace.LineShape lineShape = new FarPoint.Win.Spread.DrawingSpace.LineShape();
            lineShape.StartCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor;
            lineShape.EndCap = System.Drawing.Drawing2D.LineCap.Flat;
            lineShape.SetBounds(640, 359, 18, 15);
            lineShape.FlipHorizontal = true;
            FpSpread1_Sheet1.AddShape(lineShape);

            lineShape = new FarPoint.Win.Spread.DrawingSpace.LineShape();
            lineShape.StartCap = System.Drawing.Drawing2D.LineCap.Flat;
            lineShape.EndCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor;
            lineShape.SetBounds(683, 325, 1, 20);
            FpSpread1_Sheet1.AddShape(lineShape);

            lineShape = new FarPoint.Win.Spread.DrawingSpace.LineShape();
            lineShape.StartCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor;
            lineShape.EndCap = System.Drawing.Drawing2D.LineCap.Flat;
            lineShape.SetBounds(704, 367, 1, 20);
            FpSpread1_Sheet1.AddShape(lineShape);

            lineShape = new FarPoint.Win.Spread.DrawingSpace.LineShape();
            lineShape.StartCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor;
            lineShape.EndCap = System.Drawing.Drawing2D.LineCap.Flat;
            lineShape.SetBounds(729, 363, 31, 24);
            FpSpread1_Sheet1.AddShape(lineShape);

            lineShape = new FarPoint.Win.Spread.DrawingSpace.LineShape();
            lineShape.EndCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor;
            lineShape.StartCap = System.Drawing.Drawing2D.LineCap.Flat;
            lineShape.SetBounds(752, 325, 24, 24);
            lineShape.FlipHorizontal = true;
            FpSpread1_Sheet1.AddShape(lineShape);
            // Binds rows 36 through 42 inclusive, the seven department rows whose values the
            // designer fills in columns 6 to 11.
            int row = 42;
            for (int i = 36; i <= row; i++)
            {
                BindSparklineInRow(i);

            }
        }

        /// <summary>
        /// Adds one bullet sparkline for the given row to the shared _bullGroup. The first call
        /// also creates the group and registers it with the active sheet's sparkline container.
        /// </summary>
        private void BindSparklineInRow(int row)
        {

            // Uses the same constructor arguments as the New bullet-chart menu item, so loaded and
            // newly created bullet charts start alike.
            BulletChartSparklineSetting setting = new BulletChartSparklineSetting(Color.Gray, false, 10);

            BulletChartSparklineGroup group = new BulletChartSparklineGroup();
            group.Setting = setting;

            // Each input is a single cell in the row: column 6 measure, 7 target, 8 maxi, 9 good,
            // 10 bad, 11 forecast. For row 36 these cells hold 70, 135, 200, 100, 30 and 135.
            SheetCellRange measureRange = new SheetCellRange(FpSpread1.Sheets[0], row, 6, 1, 1);
            SheetCellRange targetRange = new SheetCellRange(FpSpread1.Sheets[0], row, 7, 1, 1);
            SheetCellRange maxiRange = new SheetCellRange(FpSpread1.Sheets[0], row, 8, 1, 1);
            SheetCellRange goodRange = new SheetCellRange(FpSpread1.Sheets[0], row, 9, 1, 1);
            SheetCellRange badRange = new SheetCellRange(FpSpread1.Sheets[0], row, 10, 1, 1);
            SheetCellRange forecastRange = new SheetCellRange(FpSpread1.Sheets[0], row, 11, 1, 1);

            // The chart itself is drawn in column 12 of the same row on sheet 0.
            BulletChartSparkline line = new BulletChartSparkline(FpSpread1.Sheets[0], row, 12, measureRange, targetRange, maxiRange, goodRange, badRange, forecastRange);
            // The group is added to the container only once. Later rows just join it, so all seven
            // charts share the first call's setting and one color change recolors them all.
            if (_bullGroup == null)
            {
                _bullGroup = new BulletChartSparklineGroup();
                _bullGroup.Setting = setting;
                _bullGroup.Add(line);
                FpSpread1.ActiveSheet.SparklineContainer.Add(_bullGroup);
            }
            else
            {
                _bullGroup.Add(line);
            }

        }

        /// <summary>
        /// Starts the bullet-chart data dialog with a fresh setting, so a newly created bullet
        /// chart does not share appearance with the bound rows.
        /// </summary>
        private void bulletChartSparklineToolStripMenuItem_Click(object sender, EventArgs e)
        {
            BulletChartSparklineGroup.ShowSelectDataForm(this, FpSpread1, new BulletChartSparklineSetting(Color.Gray, false, 10));
        }
    }
}
