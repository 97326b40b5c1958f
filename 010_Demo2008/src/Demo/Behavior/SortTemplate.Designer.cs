namespace Demo.Behavior
{
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Windows.Forms;
    using GrapeCity.Win.MultiRow;


  /// <summary>
  /// <para  lang="ja">SortTemplateデザイナです。</para>
  /// </summary>
  [System.ComponentModel.ToolboxItem(true)]
public sealed partial class SortTemplate : GrapeCity.Win.MultiRow.Template
{
    private System.ComponentModel.IContainer components;
    private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
    private GrapeCity.Win.MultiRow.ColumnHeaderCell defaultSortColumnHeaderCell;
    private GrapeCity.Win.MultiRow.ColumnHeaderCell stringLengthSortColumnHeaderCell;
    private GrapeCity.Win.MultiRow.ColumnHeaderCell colorSortColumnHeaderCell;
    private GrapeCity.Win.MultiRow.TextBoxCell CompanyName;
    private GrapeCity.Win.MultiRow.TextBoxCell ZipCode;
    private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
    private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
    private GrapeCity.Win.MultiRow.NumericUpDownCell CompanyNo;

    #region Designer generated code

    /// <summary>
    /// <para  lang="ja">
    /// 使用されているリソースに後処理を実行します。
    /// </para>
    /// <para  lang="ja">
    ///  マネージ リソースを破棄する場合は true、破棄しない場合は false です。
    /// </para>
    /// </summary>
    /// <param name="disposing">
    /// <para  lang="ja">
    /// マネージ リソースを破棄する場合は true、破棄しない場合は false です。
    /// 破棄正否
    /// </para>
    /// </param>
    /// <seealso cref="System.IDisposable"/>
    protected override void Dispose(bool disposing)
    {
        if (disposing && (this.components != null))
        {
            this.components.Dispose();
        }

        base.Dispose(disposing);
    }

    private void InitializeComponent()
    {
            GrapeCity.Win.MultiRow.HeaderDropDownList headerDropDownList2 = new GrapeCity.Win.MultiRow.HeaderDropDownList();
            GrapeCity.Win.MultiRow.DropDownSortItem headerDropDownItem2 = new GrapeCity.Win.MultiRow.DropDownSortItem();
            GrapeCity.Win.MultiRow.DropDownSortItem headerDropDownItem3 = new GrapeCity.Win.MultiRow.DropDownSortItem();
            GrapeCity.Win.MultiRow.CellStyle cellStyle2 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle3 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle4 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle5 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle6 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle7 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle8 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border1 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle9 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border2 = new GrapeCity.Win.MultiRow.Border();
            this.columnHeaderSection1 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
            this.cornerHeaderCell1 = new GrapeCity.Win.MultiRow.CornerHeaderCell();
            this.defaultSortColumnHeaderCell = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.stringLengthSortColumnHeaderCell = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.colorSortColumnHeaderCell = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.CompanyName = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.ZipCode = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.CompanyNo = new GrapeCity.Win.MultiRow.NumericUpDownCell();
            this.Row.Cells.AddRange(new GrapeCity.Win.MultiRow.Cell[] {
            this.rowHeaderCell1,
            this.CompanyNo,
            this.CompanyName,
            this.ZipCode});
            this.Row.Height = 21;
            // 
            // columnHeaderSection1
            // 
            this.columnHeaderSection1.Cells.AddRange(new GrapeCity.Win.MultiRow.Cell[] {
            this.cornerHeaderCell1,
            this.defaultSortColumnHeaderCell,
            this.stringLengthSortColumnHeaderCell,
            this.colorSortColumnHeaderCell});
            this.columnHeaderSection1.Height = 25;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            // 
            // cornerHeaderCell1
            // 
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 25);
            this.cornerHeaderCell1.TabIndex = 8;
            // 
            // defaultSortColumnHeaderCell
            // 
            headerDropDownList2.CellIndex = 1;
            headerDropDownItem3.SortOrder = System.Windows.Forms.SortOrder.Descending;
            headerDropDownList2.Items.Add(headerDropDownItem2);
            headerDropDownList2.Items.Add(headerDropDownItem3);
            this.defaultSortColumnHeaderCell.DropDownList = headerDropDownList2;
            this.defaultSortColumnHeaderCell.Location = new System.Drawing.Point(50, 0);
            this.defaultSortColumnHeaderCell.Name = "defaultSortColumnHeaderCell";
            this.defaultSortColumnHeaderCell.Size = new System.Drawing.Size(130, 25);
            cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            this.defaultSortColumnHeaderCell.Style = cellStyle2;
            this.defaultSortColumnHeaderCell.TabIndex = 0;
            this.defaultSortColumnHeaderCell.Value = "Click to sort by default";
            // 
            // stringLengthSortColumnHeaderCell
            // 
            this.stringLengthSortColumnHeaderCell.Location = new System.Drawing.Point(180, 0);
            this.stringLengthSortColumnHeaderCell.Name = "stringLengthSortColumnHeaderCell";
            this.stringLengthSortColumnHeaderCell.Size = new System.Drawing.Size(228, 25);
            cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            this.stringLengthSortColumnHeaderCell.Style = cellStyle3;
            this.stringLengthSortColumnHeaderCell.TabIndex = 1;
            this.stringLengthSortColumnHeaderCell.Value = "Click to sort by text length";
            // 
            // colorSortColumnHeaderCell
            // 
            this.colorSortColumnHeaderCell.Location = new System.Drawing.Point(408, 0);
            this.colorSortColumnHeaderCell.Name = "colorSortColumnHeaderCell";
            this.colorSortColumnHeaderCell.Size = new System.Drawing.Size(150, 25);
            cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            this.colorSortColumnHeaderCell.Style = cellStyle4;
            this.colorSortColumnHeaderCell.TabIndex = 2;
            this.colorSortColumnHeaderCell.Value = "Click to sort by backcolor";
            // 
            // CompanyName
            // 
            this.CompanyName.DataField = "CompanyName";
            this.CompanyName.Location = new System.Drawing.Point(180, 0);
            this.CompanyName.Name = "CompanyName";
            this.CompanyName.Size = new System.Drawing.Size(228, 21);
            cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            this.CompanyName.Style = cellStyle5;
            this.CompanyName.TabIndex = 1;

            // 
            // ZipCode
            // 
            this.ZipCode.DataField = "ZipCode";
            this.ZipCode.Location = new System.Drawing.Point(408, 0);
            this.ZipCode.Name = "ZipCode";
            this.ZipCode.Size = new System.Drawing.Size(150, 21);
            cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.ZipCode.Style = cellStyle6;
            this.ZipCode.TabIndex = 2;

            // 
            // rowHeaderCell1
            // 
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
            this.rowHeaderCell1.TabIndex = 8;
            this.rowHeaderCell1.ValueFormat = "%1%";
            // 
            // CompanyNo
            // 
            this.CompanyNo.DataField = "CompanyNo";
            this.CompanyNo.Location = new System.Drawing.Point(50, 0);
            this.CompanyNo.Minimum = new decimal(new int[] {
            0,
            0,
            0,
            0});
            this.CompanyNo.Name = "CompanyNo";
            this.CompanyNo.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always;
            this.CompanyNo.Size = new System.Drawing.Size(130, 21);
            cellStyle7.BackColor = System.Drawing.Color.WhiteSmoke;
            cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.CompanyNo.Style = cellStyle7;
            this.CompanyNo.TabIndex = 0;

            // 
            // SortTemplate
            // 
            this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            this.columnHeaderSection1});
            cellStyle8.BackColor = System.Drawing.SystemColors.Control;
            cellStyle8.Border = border1;
            cellStyle8.DisabledBackColor = System.Drawing.SystemColors.Control;
            cellStyle8.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            cellStyle8.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle8.ForeColor = System.Drawing.SystemColors.WindowText;
            cellStyle8.Format = "";
            cellStyle8.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal;
            cellStyle8.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientToRight;
            cellStyle8.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            cellStyle8.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            cellStyle8.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion;
            cellStyle8.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.AdjustWidth;
            cellStyle8.Margin = new System.Windows.Forms.Padding(0);
            cellStyle8.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle8.Padding = new System.Windows.Forms.Padding(0);
            cellStyle8.PatternColor = System.Drawing.SystemColors.WindowText;
            cellStyle8.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.Transparent;
            cellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            cellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            cellStyle8.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.AdjustSize;
            cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            cellStyle8.TextAngle = 0F;
            cellStyle8.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Plane;
            cellStyle8.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
            cellStyle8.TextIndent = 0;
            cellStyle8.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle8.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.ColumnHeadersDefaultHeaderCellStyle = cellStyle8;
            cellStyle9.BackColor = System.Drawing.SystemColors.Control;
            cellStyle9.Border = border2;
            cellStyle9.DisabledBackColor = System.Drawing.SystemColors.Control;
            cellStyle9.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            cellStyle9.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle9.ForeColor = System.Drawing.SystemColors.WindowText;
            cellStyle9.Format = "";
            cellStyle9.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal;
            cellStyle9.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.GradientToRight;
            cellStyle9.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            cellStyle9.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            cellStyle9.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion;
            cellStyle9.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.AdjustWidth;
            cellStyle9.Margin = new System.Windows.Forms.Padding(0);
            cellStyle9.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle9.Padding = new System.Windows.Forms.Padding(0);
            cellStyle9.PatternColor = System.Drawing.SystemColors.WindowText;
            cellStyle9.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.Transparent;
            cellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            cellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            cellStyle9.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.AdjustSize;
            cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            cellStyle9.TextAngle = 0F;
            cellStyle9.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Plane;
            cellStyle9.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
            cellStyle9.TextIndent = 0;
            cellStyle9.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle9.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle9.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.RowsDefaultHeaderCellStyle = cellStyle9;
            this.Width = 558;
    }
    #endregion
}

}
