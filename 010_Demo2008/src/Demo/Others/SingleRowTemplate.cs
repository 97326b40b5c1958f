/*
 * Defines a MultiRow template that lays out one employee record as a single 648-by-251 row.
 * Caption header cells sit beside input cells: text boxes, two date pickers and a zoomed image
 * cell. The input cells are bound by DataField names such as EmployeeId, Birthday and Photo, so
 * these names must match the columns of the bound data. The constructor builds the whole layout,
 * and Dispose releases the components container before the base template.
 */
using System.ComponentModel;
using GrapeCity.Win.MultiRow;

namespace Demo.Others
{
    /// <summary>
    /// 社員業務入出力テンプレートです。
    /// </summary>
    [ToolboxItem(true)]
    public sealed class SingleRowTemplate : Template
    {
        /// <summary>
        /// コンストラクタ
        /// </summary>
        public SingleRowTemplate()
        {
            // Creates every cell, style and border and adds the cells to Row, so the template has
            // no cells until this runs.
            InitializeComponent();
        }

        /// <summary>
        /// 任意のアンマネージ リソースを解放し、オプションでマネージ リソースも解放します。
        /// </summary>
        /// <param name="disposing">マネージおよびアンマネージ リソースの両方を解放する場合は true、アンマネージ リソースだけを解放する場合は false</param>
        protected override void Dispose(bool disposing)
        {
            // Only a disposing call touches the managed container, and the null check covers the
            // case where none was created.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            // Runs on both paths so the Template base class always releases its own resources.
            base.Dispose(disposing);
        }

        #region コンポーネント デザイナで生成されたコード
        /// <summary>
        /// デザイナ サポートに必要なメソッドです。このメソッドの内容を 
        /// コード エディタで変更しないでください。
        /// </summary>
        private void InitializeComponent()
        {
            GrapeCity.Win.MultiRow.CellStyle cellStyle1 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.RoundedBorder roundedBorder1 = new GrapeCity.Win.MultiRow.RoundedBorder();
            GrapeCity.Win.MultiRow.CellStyle cellStyle2 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border1 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle3 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border2 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle4 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border3 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle5 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border4 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle6 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.RoundedBorder roundedBorder2 = new GrapeCity.Win.MultiRow.RoundedBorder();
            GrapeCity.Win.MultiRow.CellStyle cellStyle7 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border5 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle8 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.RoundedBorder roundedBorder3 = new GrapeCity.Win.MultiRow.RoundedBorder();
            GrapeCity.Win.MultiRow.CellStyle cellStyle9 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.RoundedBorder roundedBorder4 = new GrapeCity.Win.MultiRow.RoundedBorder();
            GrapeCity.Win.MultiRow.CellStyle cellStyle10 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle11 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border6 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle12 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle13 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border7 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle14 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle15 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border8 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle16 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle17 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border9 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle18 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle19 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border10 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle20 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle21 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border11 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle22 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border12 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle23 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle24 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border13 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle25 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle26 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.RoundedBorder roundedBorder5 = new GrapeCity.Win.MultiRow.RoundedBorder();
            GrapeCity.Win.MultiRow.CellStyle cellStyle27 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle28 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle cellStyle29 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border14 = new GrapeCity.Win.MultiRow.Border();
            this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.rowHeaderCell2 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.rowHeaderCell4 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.rowHeaderCell6 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.rowHeaderCell8 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.rowHeaderCell13 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell1 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell14 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.labelCell1 = new GrapeCity.Win.MultiRow.LabelCell();
            this.textBoxCell2 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell3 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell3 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell10 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell4 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell5 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell5 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell7 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell6 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell9 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell7 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell10 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.rowHeaderCell11 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell8 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell12 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell9 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.imageCell1 = new GrapeCity.Win.MultiRow.ImageCell();
            this.dateTimePickerCell1 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.dateTimePickerCell2 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.Row.BackColor = System.Drawing.Color.Silver;
            this.Row.Cells.AddRange(new GrapeCity.Win.MultiRow.Cell[] {
            this.rowHeaderCell1,
            this.textBoxCell1,
            this.rowHeaderCell2,
            this.textBoxCell2,
            this.rowHeaderCell3,
            this.textBoxCell3,
            this.rowHeaderCell4,
            this.textBoxCell4,
            this.rowHeaderCell5,
            this.textBoxCell5,
            this.rowHeaderCell6,
            this.dateTimePickerCell1,
            this.rowHeaderCell7,
            this.dateTimePickerCell2,
            this.rowHeaderCell8,
            this.rowHeaderCell9,
            this.textBoxCell6,
            this.rowHeaderCell10,
            this.textBoxCell7,
            this.rowHeaderCell11,
            this.textBoxCell8,
            this.rowHeaderCell12,
            this.textBoxCell9,
            this.rowHeaderCell13,
            this.textBoxCell10,
            this.rowHeaderCell14,
            this.imageCell1,
            this.labelCell1});
            this.Row.Height = 251;
            // 
            // rowHeaderCell1
            // 
            this.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell1.Location = new System.Drawing.Point(8, 8);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell1.ShowIndicator = false;
            this.rowHeaderCell1.Size = new System.Drawing.Size(90, 25);
            roundedBorder1.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            roundedBorder1.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder1.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            roundedBorder1.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder1.TopLeftCornerLine = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder1.TopLeftCornerRadius = 0.4F;
            cellStyle1.Border = roundedBorder1;
            cellStyle1.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell1.Style = cellStyle1;
            this.rowHeaderCell1.TabIndex = 0;
            this.rowHeaderCell1.Value = "EmployeeId:";
            // 
            // rowHeaderCell2
            // 
            this.rowHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell2.Location = new System.Drawing.Point(8, 33);
            this.rowHeaderCell2.Name = "rowHeaderCell2";
            this.rowHeaderCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell2.ShowIndicator = false;
            this.rowHeaderCell2.Size = new System.Drawing.Size(90, 25);
            border1.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border1.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            border1.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border1.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle2.Border = border1;
            cellStyle2.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell2.Style = cellStyle2;
            this.rowHeaderCell2.TabIndex = 2;
            this.rowHeaderCell2.Value = "UserName:";
            // 
            // rowHeaderCell4
            // 
            this.rowHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell4.Location = new System.Drawing.Point(8, 58);
            this.rowHeaderCell4.Name = "rowHeaderCell4";
            this.rowHeaderCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell4.ShowIndicator = false;
            this.rowHeaderCell4.Size = new System.Drawing.Size(90, 25);
            border2.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border2.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            border2.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border2.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle3.Border = border2;
            cellStyle3.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell4.Style = cellStyle3;
            this.rowHeaderCell4.TabIndex = 6;
            this.rowHeaderCell4.Value = "Company:";
            // 
            // rowHeaderCell6
            // 
            this.rowHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell6.Location = new System.Drawing.Point(8, 83);
            this.rowHeaderCell6.Name = "rowHeaderCell6";
            this.rowHeaderCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell6.ShowIndicator = false;
            this.rowHeaderCell6.Size = new System.Drawing.Size(90, 25);
            border3.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border3.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            border3.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border3.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle4.Border = border3;
            cellStyle4.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell6.Style = cellStyle4;
            this.rowHeaderCell6.TabIndex = 10;
            this.rowHeaderCell6.Value = "EmployedDate:";
            // 
            // rowHeaderCell8
            // 
            this.rowHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell8.Location = new System.Drawing.Point(8, 108);
            this.rowHeaderCell8.Name = "rowHeaderCell8";
            this.rowHeaderCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell8.ShowIndicator = false;
            this.rowHeaderCell8.Size = new System.Drawing.Size(90, 75);
            border4.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border4.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            border4.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border4.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle5.Border = border4;
            cellStyle5.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell8.Style = cellStyle5;
            this.rowHeaderCell8.TabIndex = 14;
            this.rowHeaderCell8.Value = "Address:";
            // 
            // rowHeaderCell13
            // 
            this.rowHeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell13.Location = new System.Drawing.Point(8, 183);
            this.rowHeaderCell13.Name = "rowHeaderCell13";
            this.rowHeaderCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell13.ShowIndicator = false;
            this.rowHeaderCell13.Size = new System.Drawing.Size(90, 60);
            roundedBorder2.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder2.BottomLeftCornerLine = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder2.BottomLeftCornerRadius = 0.2F;
            roundedBorder2.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder2.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            roundedBorder2.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle6.Border = roundedBorder2;
            cellStyle6.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell13.Style = cellStyle6;
            this.rowHeaderCell13.TabIndex = 23;
            this.rowHeaderCell13.Value = "Details:";
            // 
            // textBoxCell1
            // 
            this.textBoxCell1.DataField = "EmployeeId";
            this.textBoxCell1.Location = new System.Drawing.Point(98, 8);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new System.Drawing.Size(369, 25);
            cellStyle7.BackColor = System.Drawing.Color.White;
            border5.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border5.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border5.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border5.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            cellStyle7.Border = border5;
            cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell1.Style = cellStyle7;
            this.textBoxCell1.TabIndex = 1;
            // 
            // rowHeaderCell14
            // 
            this.rowHeaderCell14.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell14.Location = new System.Drawing.Point(467, 8);
            this.rowHeaderCell14.Name = "rowHeaderCell14";
            this.rowHeaderCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell14.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell14.ShowIndicator = false;
            this.rowHeaderCell14.Size = new System.Drawing.Size(174, 25);
            roundedBorder3.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            roundedBorder3.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            roundedBorder3.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder3.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder3.TopRightCornerLine = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder3.TopRightCornerRadius = 0.4F;
            cellStyle8.Border = roundedBorder3;
            cellStyle8.Padding = new System.Windows.Forms.Padding(0);
            cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.rowHeaderCell14.Style = cellStyle8;
            this.rowHeaderCell14.TabIndex = 25;
            this.rowHeaderCell14.Value = "Photo:";
            // 
            // labelCell1
            // 
            this.labelCell1.Location = new System.Drawing.Point(467, 218);
            this.labelCell1.Name = "labelCell1";
            this.labelCell1.Selectable = false;
            this.labelCell1.Size = new System.Drawing.Size(174, 25);
            cellStyle9.BackColor = System.Drawing.SystemColors.Control;
            roundedBorder4.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder4.BottomRightCornerLine = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder4.BottomRightCornerRadius = 0.4F;
            roundedBorder4.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            roundedBorder4.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            cellStyle9.Border = roundedBorder4;
            cellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off;
            this.labelCell1.Style = cellStyle9;
            this.labelCell1.TabIndex = 27;
            // 
            // textBoxCell2
            // 
            this.textBoxCell2.DataField = "UserName";
            this.textBoxCell2.Location = new System.Drawing.Point(98, 33);
            this.textBoxCell2.Name = "textBoxCell2";
            this.textBoxCell2.Size = new System.Drawing.Size(140, 25);
            cellStyle10.BackColor = System.Drawing.Color.White;
            this.textBoxCell2.Style = cellStyle10;
            this.textBoxCell2.TabIndex = 3;
            // 
            // rowHeaderCell3
            // 
            this.rowHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell3.Location = new System.Drawing.Point(238, 33);
            this.rowHeaderCell3.Name = "rowHeaderCell3";
            this.rowHeaderCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell3.ShowIndicator = false;
            this.rowHeaderCell3.Size = new System.Drawing.Size(89, 25);
            border6.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle11.Border = border6;
            cellStyle11.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell3.Style = cellStyle11;
            this.rowHeaderCell3.TabIndex = 4;
            this.rowHeaderCell3.Value = "Initials:";
            // 
            // textBoxCell3
            // 
            this.textBoxCell3.DataField = "Initials";
            this.textBoxCell3.Location = new System.Drawing.Point(327, 33);
            this.textBoxCell3.Name = "textBoxCell3";
            this.textBoxCell3.Size = new System.Drawing.Size(140, 25);
            cellStyle12.BackColor = System.Drawing.Color.White;
            this.textBoxCell3.Style = cellStyle12;
            this.textBoxCell3.TabIndex = 5;
            // 
            // textBoxCell10
            // 
            this.textBoxCell10.Location = new System.Drawing.Point(98, 183);
            this.textBoxCell10.Name = "textBoxCell10";
            this.textBoxCell10.Size = new System.Drawing.Size(369, 60);
            cellStyle13.BackColor = System.Drawing.Color.White;
            border7.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            border7.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border7.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            border7.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle13.Border = border7;
            this.textBoxCell10.Style = cellStyle13;
            this.textBoxCell10.TabIndex = 24;
            // 
            // textBoxCell4
            // 
            this.textBoxCell4.DataField = "Company";
            this.textBoxCell4.Location = new System.Drawing.Point(98, 58);
            this.textBoxCell4.Name = "textBoxCell4";
            this.textBoxCell4.Size = new System.Drawing.Size(140, 25);
            cellStyle14.BackColor = System.Drawing.Color.White;
            this.textBoxCell4.Style = cellStyle14;
            this.textBoxCell4.TabIndex = 7;
            // 
            // rowHeaderCell5
            // 
            this.rowHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell5.Location = new System.Drawing.Point(238, 58);
            this.rowHeaderCell5.Name = "rowHeaderCell5";
            this.rowHeaderCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell5.ShowIndicator = false;
            this.rowHeaderCell5.Size = new System.Drawing.Size(89, 25);
            border8.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle15.Border = border8;
            cellStyle15.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell5.Style = cellStyle15;
            this.rowHeaderCell5.TabIndex = 8;
            this.rowHeaderCell5.Value = "Department:";
            // 
            // textBoxCell5
            // 
            this.textBoxCell5.DataField = "Department";
            this.textBoxCell5.Location = new System.Drawing.Point(327, 58);
            this.textBoxCell5.Name = "textBoxCell5";
            this.textBoxCell5.Size = new System.Drawing.Size(140, 25);
            cellStyle16.BackColor = System.Drawing.Color.White;
            this.textBoxCell5.Style = cellStyle16;
            this.textBoxCell5.TabIndex = 9;
            // 
            // rowHeaderCell7
            // 
            this.rowHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell7.Location = new System.Drawing.Point(238, 83);
            this.rowHeaderCell7.Name = "rowHeaderCell7";
            this.rowHeaderCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell7.ShowIndicator = false;
            this.rowHeaderCell7.Size = new System.Drawing.Size(89, 25);
            border9.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle17.Border = border9;
            cellStyle17.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell7.Style = cellStyle17;
            this.rowHeaderCell7.TabIndex = 12;
            this.rowHeaderCell7.Value = "Birthday:";
            // 
            // textBoxCell6
            // 
            this.textBoxCell6.DataField = "Address1";
            this.textBoxCell6.Location = new System.Drawing.Point(175, 108);
            this.textBoxCell6.Name = "textBoxCell6";
            this.textBoxCell6.Size = new System.Drawing.Size(292, 25);
            cellStyle18.BackColor = System.Drawing.Color.White;
            this.textBoxCell6.Style = cellStyle18;
            this.textBoxCell6.TabIndex = 16;
            // 
            // rowHeaderCell9
            // 
            this.rowHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell9.Location = new System.Drawing.Point(98, 108);
            this.rowHeaderCell9.Name = "rowHeaderCell9";
            this.rowHeaderCell9.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell9.ShowIndicator = false;
            this.rowHeaderCell9.Size = new System.Drawing.Size(78, 25);
            border10.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle19.Border = border10;
            cellStyle19.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell9.Style = cellStyle19;
            this.rowHeaderCell9.TabIndex = 15;
            this.rowHeaderCell9.Value = "Address1:";
            // 
            // textBoxCell7
            // 
            this.textBoxCell7.DataField = "Address2";
            this.textBoxCell7.Location = new System.Drawing.Point(175, 133);
            this.textBoxCell7.Name = "textBoxCell7";
            this.textBoxCell7.Size = new System.Drawing.Size(292, 25);
            cellStyle20.BackColor = System.Drawing.Color.White;
            this.textBoxCell7.Style = cellStyle20;
            this.textBoxCell7.TabIndex = 18;
            // 
            // rowHeaderCell10
            // 
            this.rowHeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell10.Location = new System.Drawing.Point(98, 133);
            this.rowHeaderCell10.Name = "rowHeaderCell10";
            this.rowHeaderCell10.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell10.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell10.ShowIndicator = false;
            this.rowHeaderCell10.Size = new System.Drawing.Size(78, 25);
            border11.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle21.Border = border11;
            cellStyle21.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell10.Style = cellStyle21;
            this.rowHeaderCell10.TabIndex = 17;
            this.rowHeaderCell10.Value = "Address2:";
            // 
            // rowHeaderCell11
            // 
            this.rowHeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell11.Location = new System.Drawing.Point(98, 158);
            this.rowHeaderCell11.Name = "rowHeaderCell11";
            this.rowHeaderCell11.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell11.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell11.ShowIndicator = false;
            this.rowHeaderCell11.Size = new System.Drawing.Size(78, 25);
            border12.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle22.Border = border12;
            cellStyle22.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell11.Style = cellStyle22;
            this.rowHeaderCell11.TabIndex = 19;
            this.rowHeaderCell11.Value = "PhoneNo:";
            // 
            // textBoxCell8
            // 
            this.textBoxCell8.DataField = "PhoneNo";
            this.textBoxCell8.Location = new System.Drawing.Point(175, 158);
            this.textBoxCell8.Name = "textBoxCell8";
            this.textBoxCell8.Size = new System.Drawing.Size(120, 25);
            cellStyle23.BackColor = System.Drawing.Color.White;
            this.textBoxCell8.Style = cellStyle23;
            this.textBoxCell8.TabIndex = 20;
            // 
            // rowHeaderCell12
            // 
            this.rowHeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell12.Location = new System.Drawing.Point(295, 158);
            this.rowHeaderCell12.Name = "rowHeaderCell12";
            this.rowHeaderCell12.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None;
            this.rowHeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None;
            this.rowHeaderCell12.ShowIndicator = false;
            this.rowHeaderCell12.Size = new System.Drawing.Size(78, 25);
            border13.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle24.Border = border13;
            cellStyle24.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.rowHeaderCell12.Style = cellStyle24;
            this.rowHeaderCell12.TabIndex = 21;
            this.rowHeaderCell12.Value = "ExtNo:";
            // 
            // textBoxCell9
            // 
            this.textBoxCell9.DataField = "ExtNo";
            this.textBoxCell9.Location = new System.Drawing.Point(373, 158);
            this.textBoxCell9.Name = "textBoxCell9";
            this.textBoxCell9.Size = new System.Drawing.Size(94, 25);
            cellStyle25.BackColor = System.Drawing.Color.White;
            this.textBoxCell9.Style = cellStyle25;
            this.textBoxCell9.TabIndex = 22;
            // 
            // imageCell1
            // 
            this.imageCell1.DataField = "Photo";
            this.imageCell1.ImageLayout = GrapeCity.Win.MultiRow.ImageCellLayout.Zoom;
            this.imageCell1.Location = new System.Drawing.Point(467, 33);
            this.imageCell1.Name = "imageCell1";
            this.imageCell1.Size = new System.Drawing.Size(174, 185);
            cellStyle26.BackColor = System.Drawing.SystemColors.Control;
            roundedBorder5.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            roundedBorder5.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver);
            roundedBorder5.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Silver);
            cellStyle26.Border = roundedBorder5;
            cellStyle26.ImeMode = System.Windows.Forms.ImeMode.Off;
            cellStyle26.SelectionBackColor = System.Drawing.Color.White;
            this.imageCell1.Style = cellStyle26;
            this.imageCell1.TabIndex = 26;
            // 
            // dateTimePickerCell1
            // 
            this.dateTimePickerCell1.DataField = "EmployedDate";
            this.dateTimePickerCell1.Location = new System.Drawing.Point(98, 83);
            this.dateTimePickerCell1.Name = "dateTimePickerCell1";
            this.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentRow;
            this.dateTimePickerCell1.Size = new System.Drawing.Size(140, 25);
            cellStyle27.BackColor = System.Drawing.Color.White;
            this.dateTimePickerCell1.Style = cellStyle27;
            this.dateTimePickerCell1.TabIndex = 11;
            // 
            // dateTimePickerCell2
            // 
            this.dateTimePickerCell2.DataField = "Birthday";
            this.dateTimePickerCell2.Location = new System.Drawing.Point(327, 83);
            this.dateTimePickerCell2.Name = "dateTimePickerCell2";
            this.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentRow;
            this.dateTimePickerCell2.Size = new System.Drawing.Size(140, 25);
            cellStyle28.BackColor = System.Drawing.Color.White;
            this.dateTimePickerCell2.Style = cellStyle28;
            this.dateTimePickerCell2.TabIndex = 13;
            // 
            // SingleRowTemplate
            // 
            cellStyle29.BackColor = System.Drawing.SystemColors.Control;
            cellStyle29.Border = border14;
            cellStyle29.DisabledBackColor = System.Drawing.SystemColors.Control;
            cellStyle29.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            cellStyle29.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle29.ForeColor = System.Drawing.SystemColors.WindowText;
            cellStyle29.Format = "";
            cellStyle29.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center;
            cellStyle29.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None;
            cellStyle29.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            cellStyle29.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            cellStyle29.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal;
            cellStyle29.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None;
            cellStyle29.Margin = new System.Windows.Forms.Padding(0);
            cellStyle29.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle29.Padding = new System.Windows.Forms.Padding(0);
            cellStyle29.PatternColor = System.Drawing.SystemColors.WindowText;
            cellStyle29.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None;
            cellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            cellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            cellStyle29.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None;
            cellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            cellStyle29.TextAngle = 0F;
            cellStyle29.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat;
            cellStyle29.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
            cellStyle29.TextIndent = 0;
            cellStyle29.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle29.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle29.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.RowsDefaultHeaderCellStyle = cellStyle29;
            this.Width = 648;

        }

        #endregion

        /// <summary>
        /// Designer container that Dispose releases when it is non-null.
        /// </summary>
        private System.ComponentModel.IContainer components;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell2;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell4;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell6;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell8;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell13;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell1;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell14;
        private GrapeCity.Win.MultiRow.LabelCell labelCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell2;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell3;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell3;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell10;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell4;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell5;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell5;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell7;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell6;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell9;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell7;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell10;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell11;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell8;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell12;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell9;
        /// <summary>
        /// Photo cell that spans rows 33 to 218, between the "Photo:" caption above it and the
        /// non-selectable label below it.
        /// </summary>
        private GrapeCity.Win.MultiRow.ImageCell imageCell1;
        private GrapeCity.Win.MultiRow.DateTimePickerCell dateTimePickerCell1;
        private GrapeCity.Win.MultiRow.DateTimePickerCell dateTimePickerCell2;
    }
}
