/*
 * A modeless dialog lets the user choose the source ranges and target cells for sparklines of a
 * type given at construction. On OK it creates a new sparkline group, replaces an existing group,
 * or rewrites a single sparkline in place. Setting SparklineType reflects over the type's members
 * that carry CellRangeSegmentDataSupportAttribute and stores them in dataMembers. It also builds
 * one label and text box pair per member in GroupBox1, so member k's box sits at control index
 * 2k+1. The edit constructors read the current ranges back into those boxes as formulas, while
 * OnLoad pre-fills them from the sheet selection when creating. On OK the texts are parsed into
 * cell ranges, split per sparkline, and written into new sparkline instances through reflection.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.Chart;
using System.Reflection;
using FarPoint.Win.Spread.Model;
namespace SpreadWinDemo.SparkLineForm
{
    public class SparklineSelectDataForm : ModelessForm
    {

        /// <summary>
        /// Chosen by the constructors: it stays Create unless a non-null single sparkline or a
        /// non-empty group is passed. It decides whether Location is parsed and how OK applies the
        /// result.
        /// </summary>
        private enum FormMode //form mode
        {
            Create,
            EditGroup,
            EditSingle
        }
        /// <summary>
        /// In EditGroup mode this group is removed from the active sheet's sparkline container and
        /// a freshly built group is added in its place.
        /// </summary>
        private ISparklineGroup _group;//target sparkline group
        /// <summary>
        /// Instantiated by reflection through its parameterless constructor whenever a group is
        /// needed.
        /// </summary>
        private Type _groupType;
        private FormMode _mode = FormMode.Create;
        /// <summary>
        /// Assigned as the Setting of every group built on OK.
        /// </summary>
        private ISparklineSetting _setting;
        /// <summary>
        /// In EditSingle mode this object keeps its identity; on OK its row, column and data
        /// members are overwritten.
        /// </summary>
        private ISparkline _sparkline;//target sparkline
        /// <summary>
        /// Also used for the reflective get and set of data members by name.
        /// </summary>
        private Type _sparklineType;//target sparkline type
        private FpSpread _spread;//spread control
        /// <summary>
        /// Index j maps to text box GroupBox1.Controls[2j+1] and to list j of the parsed data
        /// ranges in ProcessSelectDataSources.
        /// </summary>
        private List<MemberInfo> dataMembers = new List<MemberInfo>();
        /// <summary>
        /// Set in TextBox_Enter; UpdateSelectionCellRange writes sheet selections into it, so a box
        /// must be entered before selections are mirrored.
        /// </summary>
        private ModelessTextBox MyActivatingTextBox;
        private IContainer components;
        private Button Cancel;
        private GroupBox GroupBox1;
        private GroupBox GroupBox2;
        private Label Label7;
        private ModelessTextBox LocationTextBox;
        private Button OK;
        /// <summary>
        /// The base constructor runs first, then InitializeComponent. SparklineType has to be
        /// assigned after that, because its setter reads Label7, LocationTextBox, GroupBox1 and
        /// GroupBox2.
        /// </summary>
        public SparklineSelectDataForm(FpSpread spread, Type sparklineType, Type groupType, ISparklineSetting setting)
            : base(spread)
        {
            FormClosed += new FormClosedEventHandler(BulletChartSparklineSelectData_FormClosed);
            // Each instance adds a weak reference to a static list that all instances share; the
            // lock guards that shared list.
            lock (__ENCList)
            {
                __ENCList.Add(new WeakReference(this));
            }
            _spread = spread;
            InitializeComponent();
            // These controls live inside the base form's CompactPanel. The indicator button is
            // docked right and the range text box is anchored on all sides, so it fills the rest
            // of the panel.
            var circularButton = Controls["CompactPanel"].Controls["ChartDataIndicatorButton"];
            circularButton.Dock = DockStyle.Right;
            var textbox = Controls["CompactPanel"].Controls["SelectCellRangeTextBoxBase"];
            textbox.Anchor = AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right | AnchorStyles.Top;
            // The setter fills dataMembers and GroupBox1; the edit constructors depend on this
            // before they fill the boxes.
            SparklineType = sparklineType;//if set Sparkline Type,init control
            _groupType = groupType;
            _setting = setting;

        }


        public SparklineSelectDataForm(FpSpread spread, ISparkline sparkline, Type sparklineType, Type groupType, ISparklineSetting setting)
            : this(spread, sparklineType, groupType, setting)
        {
            _sparkline = sparkline;
            if (_sparkline != null)
            {
                _mode = FormMode.EditSingle;
                // A single sparkline keeps its own cell, so the Location box is hidden and the
                // form shrinks by that box's height.
                GroupBox2.Visible = false;
                Height = Height - GroupBox2.Height;

                // GetSparklineData works on a group, so a temporary group of the group type is
                // created just to hold this one sparkline.
                var aGroup = (ISparklineGroup)_groupType.InvokeMember(_groupType.Name, BindingFlags.CreateInstance, null, null, null);
                aGroup.Add(_sparkline);
                GetSparklineData(aGroup);
            }
        }


        /// <summary>
        /// A null or empty group leaves the form in Create mode with empty boxes.
        /// </summary>
        public SparklineSelectDataForm(FpSpread spread, ISparklineGroup group, Type sparklineType, Type groupType, ISparklineSetting setting)
            : this(spread, sparklineType, groupType, setting)
        {
            _group = group;
            if (_group != null && _group.Count > 0)
            {
                _mode = FormMode.EditGroup;
                GetSparklineData(_group);
            }
        }





        /// <summary>
        /// When no sheet is given, the active sheet is used, so formulas without a sheet name
        /// resolve against it.
        /// </summary>
        protected override void ActiveSheetView(string formula, SheetView defaultSheetView)
        {
            if (defaultSheetView == null)
            {
                defaultSheetView = _spread.ActiveSheet;
            }
            base.ActiveSheetView(formula, defaultSheetView);
        }

        /// <summary>
        /// Clears the selection left on the sheet while ranges were being picked; this also runs
        /// after a successful OK because that ends in Close.
        /// </summary>
        private void BulletChartSparklineSelectData_FormClosed(object sender, FormClosedEventArgs e)
        {
            _spread.ActiveSheet.ClearSelection();
        }


        private void Cancel_Click(object sender, EventArgs e)
        {
            Close();
        }

        /// <summary>
        /// Requests to hide are not passed to the base, so the window stays shown until it is
        /// closed.
        /// </summary>
        protected override void SetVisibleCore(bool value)
        {
            if (value)
            {
                base.SetVisibleCore(value);
            }


        }

        ///Get CellRange from index and Count within the segement of the list.And then Set Data into a TextBox in the GroupBox using the index
        /// <summary>
        /// </summary>
        /// <param name="index"></param>
        /// <param name="count"></param>
        /// <param name="list"></param>
        private void FillDataText(int index, int count, List<SheetCellRange> list)
        {
            // index is 1-based: member k uses box GroupBox1.Controls[2k-1] and the ranges
            // list[(k-1)*count] through list[k*count-1]. Example: 6 ranges, 2 members and count 3
            // give member 1 ranges 0–2 and member 2 ranges 3–5.
            var aTextBox = (ModelessTextBox)GroupBox1.Controls[index * 2 - 1];
            aTextBox.Text += "=";
            var aEnd = index * count - 1;
            for (var ii = (index - 1) * count; ii <= aEnd; ii++)
            {
                aTextBox = (ModelessTextBox)GroupBox1.Controls[index * 2 - 1];
                // Each range formula loses its leading '=' so that the box text starts with
                // exactly one '='.
                aTextBox.Text += GetFormula(_spread.ActiveSheet, list[ii]).Trim('=');
                // Commas go between ranges, not after the last one.
                if (ii < index * count - 1)
                {
                    aTextBox = (ModelessTextBox)GroupBox1.Controls[index * 2 - 1];
                    aTextBox.Text += ",";
                }
            }
        }


        /// <summary>
        /// Fills the data and location text boxes from the sparklines of a group.
        /// </summary>
        /// <param name="gr"></param>
        private void GetSparklineData(ISparklineGroup gr)
        {
            // Declared outside the loops, so a member value that is neither SheetCellRange nor
            // CellRangeSegmentData repeats the previous formula string.
            var aFormulaString = string.Empty;
            var aEnd = gr.Count - 1;
            for (var ii = 0; ii <= aEnd; ii++)
            {
                var aSparkline = gr[ii];
                var aEnd1 = dataMembers.Count - 1;
                for (var jj = 0; jj <= aEnd1; jj++)
                {
                    ModelessTextBox aTextbox;
                    // The member is read as a property by name on each sparkline; the runtime type
                    // of the value picks the branch that turns it into a formula.
                    var sparkValue = _sparklineType.InvokeMember(dataMembers[jj].Name, BindingFlags.GetProperty, null, aSparkline, null);
                    if (sparkValue.GetType() == typeof(SheetCellRange))
                    {
                        var aValue = (SheetCellRange)sparkValue;
                        aFormulaString = GetFormula(aValue.SheetView, new CellRange(aValue.Row, aValue.Column, aValue.RowCount, aValue.ColumnCount)).Trim('=');
                    }
                    else if (sparkValue.GetType() == typeof(CellRangeSegmentData))
                    {
                        var aValue = (CellRangeSegmentData)sparkValue;
                        aFormulaString = GetFormula(aValue.SheetView, new CellRange(aValue.Row, aValue.Column, aValue.RowCount, aValue.ColumnCount)).Trim('=');
                    }
                    // The first sparkline opens every box with '=', and later sparklines append
                    // comma-separated formulas. Each box therefore lists one range per sparkline
                    // in group order.
                    if (ii == 0)
                    {
                        aTextbox = (ModelessTextBox)GroupBox1.Controls[2 * (jj + 1) - 1];
                        aTextbox.Text += "=";
                    }

                    aTextbox = (ModelessTextBox)GroupBox1.Controls[2 * (jj + 1) - 1];
                    aTextbox.Text += aFormulaString;

                    if (ii < gr.Count - 1)
                    {
                        aTextbox = (ModelessTextBox)GroupBox1.Controls[2 * (jj + 1) - 1];
                        aTextbox.Text += ",";
                    }
                }

                #region Sets the LocationTextBox text.
                // The Location text collects each sparkline's single cell on the active sheet in
                // the same order, so position i in every box refers to the same sparkline.
                if (ii == 0)
                {
                    LocationTextBox.Text += "=";
                }

                LocationTextBox.Text += GetFormula(_spread.ActiveSheet, new CellRange(aSparkline.Row, aSparkline.Column, 1, 1)).Trim('=');
                if (ii < gr.Count - 1)
                {
                    LocationTextBox.Text += ",";
                }


                #endregion
            }
        }


        /// <summary>
        /// Any exception from parsing, splitting or reflection ends in the same message and leaves
        /// the form open, since Close is reached only when processing succeeds.
        /// </summary>
        private void OK_Click(object sender, EventArgs e)
        {
            try
            {
                ProcessSelectDataSources();
            }
            catch
            {
                MessageBox.Show("Input is not valid");
            }
        }


        protected override void OnLoad(EventArgs e)
        {
            GroupBox1.AutoSize = true;
            // Only Create mode pre-fills data; the edit modes already got their text in the
            // constructor.
            if (_mode == FormMode.Create)
            {
                var ranges = new List<SheetCellRange>();
                var aSelections = GetSheetCellRangeArray(_spread.ActiveSheet, _spread.ActiveSheet.GetSelections());
                for (var ii = 0; ii < aSelections.Length; ii++)
                {
                    ranges.Add(aSelections[ii]);
                }

                // Every selection is broken into 1x1 cells, so a 2x3 block counts as 6 ranges.
                SeparateCellRangeToCell(ranges);

                // With one cell or none there is nothing to distribute: focus goes to the first
                // data box and Location defaults to the active cell.
                if (ranges.Count == 1 | ranges.Count == 0)
                {
                    ActiveControl = GroupBox1.Controls[1];
                    LocationTextBox.Text = GetFormula(_spread.ActiveSheet, new CellRange(_spread.ActiveSheet.ActiveCell.Row.Index, _spread.ActiveSheet.ActiveCell.Column.Index, 1, 1));
                    return;
                }

                // The cells are shared out only when they divide evenly by the member count.
                // Example: 2 members and 10 cells give 5 cells each, member 1 taking cells 0–4.
                // Otherwise the boxes stay empty.
                if (ranges.Count % dataMembers.Count == 0)
                {
                    // The division is exact here, so the rounding only converts the quotient back
                    // to int.
                    var aCount = (int)Math.Round((double)((double)ranges.Count / (double)dataMembers.Count));
                    var aEnd1 = dataMembers.Count;
                    for (var ii = 1; ii <= aEnd1; ii++)
                    {
                        FillDataText(ii, aCount, ranges);
                    }

                    ActiveControl = LocationTextBox;
                    return;
                }
            }
            else
            {
                ActiveControl = LocationTextBox;
            }
        }

        /// <summary>
        /// The new selection is written into the box being edited, then AutoCompact is switched on
        /// unless the form is already compact.
        /// </summary>
        protected override void OnSelectionChanged(CellRange cellRange, CellRange[] allSelectedCellRanges)
        {
            base.OnSelectionChanged(cellRange, allSelectedCellRanges);
            UpdateSelectionCellRange(_spread.ActiveSheet, allSelectedCellRanges);
            //if dropdown is displaying, how it goes to compact mode.
            if (!IsInCompactMode)
            {
                AutoCompact = true;
            }
        }

        private void ProcessSelectDataSources()
        {
            // Without data members no sparkline can be built; OK_Click turns this into the message
            // box.
            if (dataMembers.Count <= 0)
            {
                throw new Exception("Input is not valid");
            }
            #region Parsing strings to a cell-range.
            var sheetLocationCellRangeList = new List<SheetCellRange>();
            // In EditSingle mode the sparkline keeps its cell, so Location is not parsed and the
            // list stays empty.
            if (_mode != FormMode.EditSingle)
            {
                // One sparkline will be built per location cell.
                sheetLocationCellRangeList = ParseCellRanges(LocationTextBox.Text, true);
                SeparateCellRangeToCell(sheetLocationCellRangeList);
            }

            var IsMultiCellData = new List<List<SheetCellRange>>();//MultiAttriStyle
            var aEnd = dataMembers.Count - 1;
            for (var ii = 0; ii <= aEnd; ii++)
            {
                var sheetDataCellRangeList = ParseCellRanges(((ModelessTextBox)GroupBox1.Controls[(ii + 1) * 2 - 1]).Text, true);
                var aSupport = (CellRangeSegmentDataSupportAttribute)dataMembers[ii].GetCustomAttributes(typeof(CellRangeSegmentDataSupportAttribute), true)[0];
                // A member marked MultiCell takes one row or column strip per sparkline, cut
                // against the number of location cells. Any other member takes one cell per
                // sparkline.
                if (aSupport.MultiCell)
                {
                    SeparateCellRangeToOneLineCellRange(sheetDataCellRangeList, sheetLocationCellRangeList.Count);
                }
                else
                {
                    SeparateCellRangeToCell(sheetDataCellRangeList);
                }
                // The outer index matches dataMembers and the inner index is the sparkline
                // position.
                IsMultiCellData.Add(sheetDataCellRangeList);
            }
            #endregion

            #region Create a new sparkline group and add new sparklines to it.
            var aNewGroup = (ISparklineGroup)_groupType.InvokeMember(_groupType.Name, BindingFlags.CreateInstance, null, null, null);
            aNewGroup.Setting = _setting;
            // The first member's list decides how many sparklines are built. The other members'
            // lists and the location list are read at the same positions, so a shorter list raises
            // an index error that OK_Click reports.
            var aEnd1 = IsMultiCellData[0].Count - 1;
            for (var ii = 0; ii <= aEnd1; ii++)
            {
                var aSparkline = (ISparkline)_sparklineType.InvokeMember(_sparklineType.Name, BindingFlags.CreateInstance, null, null, null);
                var aEnd2 = dataMembers.Count - 1;
                for (var jj = 0; jj <= aEnd2; jj++)
                {
                    // The declared property type decides what is stored: a SheetCellRange as is,
                    // while ISegmentData or CellRangeSegmentData properties get the range wrapped
                    // by ToCellRangeSegmentData. Properties of any other type are left unset.
                    var aPropertyInfo = _sparklineType.GetProperty(dataMembers[jj].Name);
                    var TypeName = aPropertyInfo.PropertyType.Name;
                    if (TypeName == typeof(SheetCellRange).Name)
                    {
                        _sparklineType.InvokeMember(dataMembers[jj].Name, BindingFlags.SetProperty, null, aSparkline, new object[] { IsMultiCellData[jj][ii] });
                    }
                    else if (TypeName == typeof(ISegmentData).Name || TypeName == typeof(CellRangeSegmentData).Name)
                    {
                        _sparklineType.InvokeMember(dataMembers[jj].Name, BindingFlags.SetProperty, null, aSparkline, new object[] { ToCellRangeSegmentData(IsMultiCellData[jj][ii]) });
                    }
                }
                // Position i of the location list and of every data list belong to the same
                // sparkline.
                if (_mode != FormMode.EditSingle)
                {
                    aSparkline.Row = sheetLocationCellRangeList[ii].Row;
                    aSparkline.Column = sheetLocationCellRangeList[ii].Column;
                }
                else
                {
                    aSparkline.Row = _sparkline.Row;
                    aSparkline.Column = _sparkline.Column;
                }
                aNewGroup.Add(aSparkline);
            }
            #endregion
            // Only Create adds to the sheet without removing anything first.
            if (_mode == FormMode.Create)
            {
                //add group to the active sheet.
                _spread.ActiveSheet.SparklineContainer.Add(aNewGroup);
            }
            else if (_mode == FormMode.EditGroup)
            {
                _spread.ActiveSheet.SparklineContainer.Remove(_group);//remove old group first,it seems that we cannot modify existing sparklines in the sparkline container directly through IList,so we refresh contents by add and remove
                _spread.ActiveSheet.SparklineContainer.Add(aNewGroup);
            }
            else if (_mode == FormMode.EditSingle)
            {
                // In EditSingle mode the loop count comes from the first data box, so a box that
                // splits into more than one range ends here.
                if (aNewGroup.Count != 1)
                {
                    ///impossible.
                    throw new Exception("Input is not valid");
                }
                else
                {
                    // The temporary sparkline only carries values: its row, column and every data
                    // member, read and written by name, are copied onto the existing object.
                    var newSparkline = aNewGroup[0];
                    _sparkline.Row = newSparkline.Row;
                    _sparkline.Column = newSparkline.Column;
                    var aEnd2 = dataMembers.Count - 1;
                    for (var ii = 0; ii <= aEnd2; ii++)
                    {
                        var aData = _sparklineType.InvokeMember(dataMembers[ii].Name, BindingFlags.GetProperty, null, newSparkline, null);
                        _sparklineType.InvokeMember(dataMembers[ii].Name, BindingFlags.SetProperty, null, _sparkline, new object[] { aData });
                    }
                }
            }
            // Closing also clears the sheet selection through the FormClosed handler.
            Close();
        }




        /// <summary>
        /// separate ranges which has dimensions to cell ranges.
        /// </summary>
        /// <param name="ranges">The ranges is to expland,it will be modified.</param>
        private void SeparateCellRangeToCell(List<SheetCellRange> ranges)
        {
            // Splits ranges into 1x1 cells column by column, so a 2-row by 2-column range at B2
            // yields B2, B3, C2, C3. Single cells pass through; a range whose counts are both at
            // most one but not both one is dropped.
            var aCellRangeList = new List<SheetCellRange>();
            var aEnd = ranges.Count - 1;

            for (var ii = 0; ii <= aEnd; ii++)
            {
                var aRange = ranges[ii];
                if (aRange.ColumnCount > 1 && aRange.RowCount > 1)
                {
                    var aEnd1 = aRange.ColumnCount - 1;
                    for (var jj = 0; jj <= aEnd1; jj++)
                    {
                        var aEnd2 = aRange.RowCount - 1;
                        for (var kk = 0; kk <= aEnd2; kk++)
                        {
                            aCellRangeList.Add(new SheetCellRange(aRange.SheetView, aRange.Row + kk, aRange.Column + jj, 1, 1));
                        }
                    }
                }
                else if (aRange.RowCount > 1)
                {
                    var aEnd3 = aRange.RowCount - 1;
                    for (var jj = 0; jj <= aEnd3; jj++)
                    {
                        aCellRangeList.Add(new SheetCellRange(aRange.SheetView, aRange.Row + jj, aRange.Column, 1, 1));
                    }
                }
                else if (aRange.ColumnCount > 1)
                {
                    var aEnd4 = aRange.ColumnCount - 1;
                    for (var jj = 0; jj <= aEnd4; jj++)
                    {
                        aCellRangeList.Add(new SheetCellRange(aRange.SheetView, aRange.Row, aRange.Column + jj, 1, 1));
                    }
                }
                else if ((aRange.ColumnCount == 1) & (aRange.RowCount == 1))
                {
                    aCellRangeList.Add(aRange);
                }
            }
            // The results replace the contents of the caller's own list, which is how the split
            // reaches the caller.
            ranges.Clear();
            ranges.AddRange(aCellRangeList);
            aCellRangeList.Clear();
        }



        //separate the range to  cell range.
        private void SeparateCellRangeToOneLineCellRange(List<SheetCellRange> ranges, int number)
        {
            // number is the sparkline count. A two-dimensional range is cut into column strips
            // when its column count equals number, which wins if both counts match. Otherwise it
            // is cut into row strips, which needs the row count to equal number or an exception is
            // thrown. Example: number 3 and a 5-row, 3-column block at A1 give A1:A5, B1:B5,
            // C1:C5. One-row or one-column ranges pass through unchanged.
            var aCellRangeList = new List<SheetCellRange>();
            var aEnd = ranges.Count - 1;

            for (var ii = 0; ii <= aEnd; ii++)
            {
                var aRange = ranges[ii];
                if (aRange.ColumnCount > 1 && aRange.RowCount > 1)
                {
                    if (aRange.ColumnCount == number)
                    {
                        var aEnd1 = aRange.ColumnCount - 1;
                        for (var jj = 0; jj <= aEnd1; jj++)
                        {
                            aCellRangeList.Add(new SheetCellRange(aRange.SheetView, aRange.Row, aRange.Column + jj, aRange.RowCount, 1));
                        }
                    }
                    else
                    {
                        if (aRange.RowCount != number)
                        {
                            throw new Exception("Invalid input");
                        }
                        var aEnd2 = aRange.RowCount - 1;
                        for (var jj = 0; jj <= aEnd2; jj++)
                        {
                            aCellRangeList.Add(new SheetCellRange(aRange.SheetView, aRange.Row + jj, aRange.Column, 1, aRange.ColumnCount));
                        }
                    }
                }
                else
                {
                    aCellRangeList.Add(aRange);
                }
            }
            // As in SeparateCellRangeToCell, the caller's list is refilled in place.
            ranges.Clear();
            ranges.AddRange(aCellRangeList);
            aCellRangeList.Clear();
        }


        private void TextBox_Enter(object sender, EventArgs e)
        {
            // The exact type test means only a ModelessTextBox itself, not a subclass, becomes the
            // target for selection updates.
            if (sender.GetType() == typeof(ModelessTextBox))
            {
                MyActivatingTextBox = (ModelessTextBox)sender;
                ActivatingTextBox = MyActivatingTextBox.TextBox;
            }
        }


        private void TextBox_Leave(object sender, EventArgs e)
        {
            // Leaving a box clears the sheet selection that was made for it.
            _spread.ActiveSheet.ClearSelection();
        }


        private void TextBox_SelectButtonClick(object sender, EventArgs e)
        {
            // The select button makes its box the target and switches to compact mode; AutoCompact
            // is then set false until OnSelectionChanged sets it again while not compact.
            ActivatingTextBox = ((ModelessTextBox)sender).TextBox;
            TransformToCompactMode();
            AutoCompact = false;
        }






        private CellRange ToCellRange(CellRangeSegmentData range)
        {
            // Keeps only position and size, dropping the sheet view and the segment setting.
            return new CellRange(range.Row, range.Column, range.RowCount, range.ColumnCount);
        }

        /// <summary>
        /// CellRangeSegmentData 
        /// </summary>
        /// <param name="cellRange"></param>
        /// <returns></returns>
        private CellRangeSegmentData ToCellRangeSegmentData(SheetCellRange cellRange)
        {
            // The sheet view is carried over and a new default ChartDataSetting is attached to
            // every wrapped range.
            return new CellRangeSegmentData(cellRange.SheetView, cellRange.Row, cellRange.Column, cellRange.RowCount, cellRange.ColumnCount, new ChartDataSetting());
        }

        protected override void TransformToCompactMode()
        {
            base.TransformToCompactMode();
            // The base's enter handling for the activating box runs right after the switch.
            OnActivatingTextBoxEnter();
        }

        /// <summary>
        /// The passed sheet is ignored and the ranges are resolved against the active sheet. The
        /// formula text is mirrored into MyActivatingTextBox, with the caret at the end in both
        /// boxes.
        /// </summary>
        protected override void UpdateSelectionCellRange(SheetView sheetView, CellRange[] allSelectedCellRanges)
        {
            var aRanges = GetSheetCellRangeArray(_spread.ActiveSheet, allSelectedCellRanges);
            ActivatingTextBox.Text = GetFormula(aRanges, false);
            ActivatingTextBox.SelectionStart = ActivatingTextBox.Text.Length;

            //Update ModelessTextBox;
            MyActivatingTextBox.Text = ActivatingTextBox.Text;
            MyActivatingTextBox.TextBox.SelectionStart = ActivatingTextBox.SelectionStart;
        }

        #region Properties
        /// <summary>
        /// Setter only; assigning the same type again does nothing. A new type adds its attributed
        /// members to dataMembers and rebuilds GroupBox1 with one label and box per member, 30
        /// pixels apart from y 20, using the Location row's left edges and width.
        /// </summary>
        private Type SparklineType
        {
            set
            {
                if (_sparklineType != value)
                {
                    _sparklineType = value;
                    foreach (MemberInfo aInfo in _sparklineType.GetMembers())
                    {
                        if (aInfo.GetCustomAttributes(typeof(CellRangeSegmentDataSupportAttribute), true).Length > 0)
                        {
                            dataMembers.Add(aInfo);
                        }
                    }
                    //Remove Event handlers from old modelessTextbox,if this is a new form,this codes will not be executted.
                    foreach (Control aControl in GroupBox1.Controls)
                    {
                        if (aControl.GetType() == typeof(ModelessTextBox))
                        {
                            aControl.Enter -= new EventHandler(TextBox_Enter);
                            ((ModelessTextBox)aControl).SelectButtonClick -= new EventHandler(TextBox_SelectButtonClick);
                            aControl.Leave -= new EventHandler(TextBox_Leave);
                        }
                    }
                    // The new controls line up with the Location label and box, so both group
                    // boxes share columns.
                    var aLabelPoint = new Point(Label7.Left, 20);
                    var aTextboxPoint = new Point(LocationTextBox.Left, 20);
                    // Clearing the controls is what makes control index 2k+1 point at member k's
                    // box.
                    GroupBox1.Controls.Clear();
                    GroupBox1.Height = 20;
                    var aEnd = dataMembers.Count - 1;
                    for (var ii = 0; ii <= aEnd; ii++)
                    {
                        var aAtt = (CellRangeSegmentDataSupportAttribute)dataMembers[ii].GetCustomAttributes(typeof(CellRangeSegmentDataSupportAttribute), true)[0];
                        var newLabel = new Label();
                        newLabel.AutoSize = true;
                        newLabel.Text = aAtt.Text;
                        newLabel.Location = aLabelPoint;
                        var newTextBox = new ModelessTextBox();
                        newTextBox.Location = aTextboxPoint;
                        newTextBox.Width = LocationTextBox.Width;
                        newTextBox.Enter += new EventHandler(TextBox_Enter);
                        newTextBox.SelectButtonClick += new EventHandler(TextBox_SelectButtonClick);
                        newTextBox.Leave += new EventHandler(TextBox_Leave);
                        GroupBox1.Controls.Add(newLabel);
                        GroupBox1.Controls.Add(newTextBox);
                        aLabelPoint.Y += 30;
                        aTextboxPoint.Y += 30;
                    }
                    // The window grows with the member rows; for example, 2 members with the
                    // 20-pixel-high Location box add 2*(30+20)=100 to GroupBox2's height.
                    var aAdded = dataMembers.Count * (30 + LocationTextBox.Height);
                    Size = new Size(GroupBox2.Width + 40, GroupBox2.Height + aAdded);
                }
            }
        }
        #endregion







        #region forhelpgettingreleased
        /// <summary>
        /// Shared by all instances; it is only ever added to here.
        /// </summary>
        private static List<WeakReference> __ENCList = new List<WeakReference>();


        /// <summary>
        /// Disposes the designer container when disposing, then lets the base form release the
        /// rest.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if ((disposing && (components != null)))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Builds the fixed layout: GroupBox1 starts with no children and is filled by
        /// SparklineType. CompactPanel and SelectButtonBase come from the base form, and all
        /// controls are brought to the front in turn.
        /// </summary>
        private void InitializeComponent()
        {
            GroupBox1 = new GroupBox();
            GroupBox2 = new GroupBox();
            Label7 = new Label();
            LocationTextBox = new ModelessTextBox();
            OK = new Button();
            Cancel = new Button();
            CompactPanel.SuspendLayout();
            GroupBox2.SuspendLayout();
            SuspendLayout();
            //CompactPanel
            CompactPanel.Anchor = (((AnchorStyles.Top | AnchorStyles.Left) | AnchorStyles.Right));
            CompactPanel.Location = new Point(13, 57);
            CompactPanel.Size = new Size(413, 27);
            SelectButtonBase.Size = new Size(25, 23);
            //GroupBox1
            GroupBox1.Anchor = (((AnchorStyles.Top | AnchorStyles.Left) | AnchorStyles.Right));
            GroupBox1.Location = new Point(12, 12);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new Size(414, 39);
            GroupBox1.TabIndex = 30;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "Data Source";
            //GroupBox2
            GroupBox2.Anchor = (((AnchorStyles.Bottom | AnchorStyles.Left) | AnchorStyles.Right));
            GroupBox2.Controls.Add(Label7);
            GroupBox2.Controls.Add(LocationTextBox);
            GroupBox2.Location = new Point(12, 54);
            GroupBox2.Name = "GroupBox2";
            GroupBox2.Size = new Size(414, 54);
            GroupBox2.TabIndex = 31;
            GroupBox2.TabStop = false;
            GroupBox2.Text = "Location";
            //Label7
            Label7.AutoSize = true;
            Label7.Location = new Point(26, 26);
            Label7.Name = "Label7";
            Label7.Size = new Size(48, 13);
            Label7.TabIndex = 40;
            Label7.Text = "Location";
            //LocationTextBox
            LocationTextBox.Anchor = (((AnchorStyles.Top | AnchorStyles.Left) | AnchorStyles.Right));
            LocationTextBox.IsCompact = false;
            LocationTextBox.LastText = "";
            LocationTextBox.Location = new Point(114, 19);
            LocationTextBox.Name = "LocationTextBox";
            LocationTextBox.Size = new Size(274, 20);
            LocationTextBox.TabIndex = 35;
            LocationTextBox.SelectButtonClick += new EventHandler(TextBox_SelectButtonClick);
            LocationTextBox.Leave += new EventHandler(TextBox_Leave);
            LocationTextBox.Enter += new EventHandler(TextBox_Enter);
            //OK
            OK.Anchor = ((AnchorStyles.Bottom | AnchorStyles.Right));
            OK.Location = new Point(256, 114);
            OK.Name = "OK";
            OK.Size = new Size(75, 23);
            OK.TabIndex = 32;
            OK.Text = "OK";
            OK.UseVisualStyleBackColor = true;
            OK.Click += new EventHandler(OK_Click);
            //Cancel
            Cancel.Anchor = ((AnchorStyles.Bottom | AnchorStyles.Right));
            Cancel.Location = new Point(352, 114);
            Cancel.Name = "Cancel";
            Cancel.Size = new Size(75, 23);
            Cancel.TabIndex = 33;
            Cancel.Text = "Cancel";
            Cancel.UseVisualStyleBackColor = true;
            Cancel.Click += new EventHandler(Cancel_Click);
            //SparklineSelectData
            AutoScaleDimensions = new SizeF(96F, 96F);
            AutoScaleMode = AutoScaleMode.Dpi;
            ClientSize = new Size(439, 155);
            Controls.Add(Cancel);
            Controls.Add(OK);
            Controls.Add(GroupBox2);
            Controls.Add(GroupBox1);
            Name = "SparklineSelectDataForm";
            Text = "SparklineSelectDataForm";
            Controls.SetChildIndex(CompactPanel, 0);
            Controls.SetChildIndex(GroupBox1, 0);
            Controls.SetChildIndex(GroupBox2, 0);
            Controls.SetChildIndex(OK, 0);
            Controls.SetChildIndex(Cancel, 0);
            CompactPanel.ResumeLayout(false);
            CompactPanel.PerformLayout();
            GroupBox2.ResumeLayout(false);
            GroupBox2.PerformLayout();
            ResumeLayout(false);
        }
        #endregion
    }
}
