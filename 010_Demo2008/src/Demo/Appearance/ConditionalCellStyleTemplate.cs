/*
 * Builds a MultiRow grid template with one 21-pixel data row that binds UserName, Initials, Gender
 * (F or M) and EmployedDate, under a 25-pixel caption row, 480 pixels wide in all.
 */
namespace Demo.Appearance
{
    using System.Drawing;
    using System.Windows.Forms;
    using GrapeCity.Win.MultiRow;



    [System.ComponentModel.ToolboxItem(true)]
    public sealed class ConditionalCellStyleTemplate : Template
    {
        private System.ComponentModel.IContainer components;
        private ColumnHeaderSection columnHeaderSection1;
        private RowHeaderCell rowHeaderCell1;
        private TextBoxCell textBoxCell1;
        private TextBoxCell textBoxCell2;
        private ComboBoxCell comboBoxCell1;
        private DateTimePickerCell dateTimePickerCell1;
        private ColumnHeaderCell columnHeaderCell1;
        private ColumnHeaderCell columnHeaderCell2;
        private ColumnHeaderCell columnHeaderCell3;
        private ColumnHeaderCell columnHeaderCell4;
        private CornerHeaderCell cornerHeaderCell1;

        public ConditionalCellStyleTemplate()
        {
            this.InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Each caption cell takes the same x offset and width as its data cell (50/100, 150/120,
        /// 270/100, 370/110), so captions line up over their columns; the last column ends at 370 +
        /// 110 = 480, the template width.
        /// </summary>
        private void InitializeComponent()
        {
            this.columnHeaderSection1 = new ColumnHeaderSection();
            this.cornerHeaderCell1 = new CornerHeaderCell();
            this.columnHeaderCell1 = new ColumnHeaderCell();
            this.columnHeaderCell2 = new ColumnHeaderCell();
            this.columnHeaderCell3 = new ColumnHeaderCell();
            this.columnHeaderCell4 = new ColumnHeaderCell();
            this.rowHeaderCell1 = new RowHeaderCell();
            this.textBoxCell1 = new TextBoxCell();
            this.textBoxCell2 = new TextBoxCell();
            this.comboBoxCell1 = new ComboBoxCell();
            this.dateTimePickerCell1 = new DateTimePickerCell();
            
            // 
            // Row
            // 
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.textBoxCell1);
            this.Row.Cells.Add(this.textBoxCell2);
            this.Row.Cells.Add(this.comboBoxCell1);
            this.Row.Cells.Add(this.dateTimePickerCell1);
            this.Row.Height = 21;
            // 
            // columnHeaderSection1
            // 
            this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell4);
            this.columnHeaderSection1.Height = 25;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            // 
            // cornerHeaderCell1
            // 
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 25);
            this.cornerHeaderCell1.Style = new CellStyle();
            this.cornerHeaderCell1.Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.cornerHeaderCell1.TabIndex = 0;
            this.cornerHeaderCell1.UseVisualStyleBackColor = false;
            // 
            // columnHeaderCell1
            // 
            this.columnHeaderCell1.GutterStyles = GutterStyles.None;
            this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell1.Style = new CellStyle();
            this.columnHeaderCell1.Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell1.TabIndex = 1;
            this.columnHeaderCell1.UseVisualStyleBackColor = false;
            this.columnHeaderCell1.Value = "UserName";
            // 
            // columnHeaderCell2
            // 
            this.columnHeaderCell2.GutterStyles = GutterStyles.None;
            this.columnHeaderCell2.Location = new System.Drawing.Point(150, 0);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new System.Drawing.Size(120, 25);
            this.columnHeaderCell2.Style = new CellStyle();
            this.columnHeaderCell2.Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell2.TabIndex = 2;
            this.columnHeaderCell2.UseVisualStyleBackColor = false;
            this.columnHeaderCell2.Value = "Initials";
            // 
            // columnHeaderCell3
            // 
            this.columnHeaderCell3.GutterStyles = GutterStyles.None;
            this.columnHeaderCell3.Location = new System.Drawing.Point(270, 0);
            this.columnHeaderCell3.Name = "columnHeaderCell3";
            this.columnHeaderCell3.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell3.Style = new CellStyle();
            this.columnHeaderCell3.Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell3.TabIndex = 3;
            this.columnHeaderCell3.UseVisualStyleBackColor = false;
            this.columnHeaderCell3.Value = "Gender";
            // 
            // columnHeaderCell4
            // 
            this.columnHeaderCell4.GutterStyles = GutterStyles.None;
            this.columnHeaderCell4.Location = new System.Drawing.Point(370, 0);
            this.columnHeaderCell4.Name = "columnHeaderCell4";
            this.columnHeaderCell4.Size = new System.Drawing.Size(110, 25);
            this.columnHeaderCell4.Style = new CellStyle();
            this.columnHeaderCell4.Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell4.TabIndex = 4;
            this.columnHeaderCell4.UseVisualStyleBackColor = false;
            this.columnHeaderCell4.Value = "EmployedDate";
            // 
            // rowHeaderCell1
            // 
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
            this.rowHeaderCell1.Style = new CellStyle();
            this.rowHeaderCell1.Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
            this.rowHeaderCell1.TabIndex = 0;
            this.rowHeaderCell1.ValueFormat = "%1%";
            // 
            // textBoxCell1
            // 
            this.textBoxCell1.DataField = "UserName";
            this.textBoxCell1.Location = new System.Drawing.Point(50, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell1.TabIndex = 1;
            // 
            // textBoxCell2
            // 
            this.textBoxCell2.DataField = "Initials";
            this.textBoxCell2.Location = new System.Drawing.Point(150, 0);
            this.textBoxCell2.Name = "textBoxCell2";
            this.textBoxCell2.Size = new System.Drawing.Size(120, 21);
            this.textBoxCell2.TabIndex = 2;
            // 
            // comboBoxCell1
            // 
            this.comboBoxCell1.DataField = "Gender";
            this.comboBoxCell1.Items.AddRange(new object[] {
            "F",
            "M"});
            this.comboBoxCell1.Location = new System.Drawing.Point(270, 0);
            this.comboBoxCell1.Name = "comboBoxCell1";
            this.comboBoxCell1.ShowDropDownButton = CellButtonVisibility.Always;
            this.comboBoxCell1.Size = new System.Drawing.Size(100, 21);
            this.comboBoxCell1.TabIndex = 3;
            // 
            // dateTimePickerCell1
            // 
            this.dateTimePickerCell1.DataField = "EmployedDate";
            this.dateTimePickerCell1.Location = new System.Drawing.Point(370, 0);
            this.dateTimePickerCell1.Name = "dateTimePickerCell1";
            this.dateTimePickerCell1.ShowDropDownButton = CellButtonVisibility.Always;
            this.dateTimePickerCell1.Size = new System.Drawing.Size(110, 21);
            this.dateTimePickerCell1.Style = new CellStyle();
            this.dateTimePickerCell1.Style.ImeMode = System.Windows.Forms.ImeMode.Off;
            this.dateTimePickerCell1.Style.TextAlign = MultiRowContentAlignment.MiddleRight;
            this.dateTimePickerCell1.TabIndex = 4;
            // 
            // ConditionalCellStyleTemplate
            // 
            this.ColumnHeaders.AddRange(new ColumnHeaderSection[] {
                this.columnHeaderSection1});
            this.ColumnHeadersDefaultHeaderCellStyle = new CellStyle();
            this.ColumnHeadersDefaultHeaderCellStyle.BackColor = System.Drawing.SystemColors.Control;
            this.ColumnHeadersDefaultHeaderCellStyle.Border = new Border();
            this.ColumnHeadersDefaultHeaderCellStyle.DisabledBackColor = System.Drawing.SystemColors.Control;
            this.ColumnHeadersDefaultHeaderCellStyle.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            this.ColumnHeadersDefaultHeaderCellStyle.Font = new Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(128)));
            this.ColumnHeadersDefaultHeaderCellStyle.ForeColor = System.Drawing.SystemColors.WindowText;
            this.ColumnHeadersDefaultHeaderCellStyle.Format = "";
            this.ColumnHeadersDefaultHeaderCellStyle.GradientDirection = GradientDirection.Horizontal;
            this.ColumnHeadersDefaultHeaderCellStyle.GradientStyle = GradientStyle.None;
            this.ColumnHeadersDefaultHeaderCellStyle.ImageAlign = MultiRowContentAlignment.MiddleCenter;
            this.ColumnHeadersDefaultHeaderCellStyle.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.ColumnHeadersDefaultHeaderCellStyle.ImeSentenceMode = ImeSentenceMode.Conversation;
            this.ColumnHeadersDefaultHeaderCellStyle.LineAdjustment = LineAdjustment.Row;
            this.ColumnHeadersDefaultHeaderCellStyle.Margin = new System.Windows.Forms.Padding(0);
            this.ColumnHeadersDefaultHeaderCellStyle.Multiline = MultiRowTriState.True;
            this.ColumnHeadersDefaultHeaderCellStyle.Padding = new System.Windows.Forms.Padding(0);
            this.ColumnHeadersDefaultHeaderCellStyle.PatternColor = System.Drawing.SystemColors.WindowText;
            this.ColumnHeadersDefaultHeaderCellStyle.PatternStyle = MultiRowHatchStyle.NotDefined;
            this.ColumnHeadersDefaultHeaderCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            this.ColumnHeadersDefaultHeaderCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            this.ColumnHeadersDefaultHeaderCellStyle.TextAdjustment = TextAdjustment.Row;
            this.ColumnHeadersDefaultHeaderCellStyle.TextAlign = MultiRowContentAlignment.MiddleLeft;
            this.ColumnHeadersDefaultHeaderCellStyle.TextAngle = 0F;
            this.ColumnHeadersDefaultHeaderCellStyle.TextEffect = TextEffect.Baseline;
            this.ColumnHeadersDefaultHeaderCellStyle.TextImageRelation = MultiRowTextImageRelation.Overlay;
            this.ColumnHeadersDefaultHeaderCellStyle.TextIndent = 0;
            this.ColumnHeadersDefaultHeaderCellStyle.TextVertical = MultiRowTriState.False;
            this.ColumnHeadersDefaultHeaderCellStyle.UseCompatibleTextRendering = MultiRowTriState.False;
            this.ColumnHeadersDefaultHeaderCellStyle.WordWrap = MultiRowTriState.True;
            this.RowsDefaultHeaderCellStyle = new CellStyle();
            this.RowsDefaultHeaderCellStyle.BackColor = System.Drawing.SystemColors.Control;
            this.RowsDefaultHeaderCellStyle.Border = new Border();
            this.RowsDefaultHeaderCellStyle.DisabledBackColor = System.Drawing.SystemColors.Control;
            this.RowsDefaultHeaderCellStyle.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            this.RowsDefaultHeaderCellStyle.Font = new Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(128)));
            this.RowsDefaultHeaderCellStyle.ForeColor = System.Drawing.SystemColors.WindowText;
            this.RowsDefaultHeaderCellStyle.Format = "";
            this.RowsDefaultHeaderCellStyle.GradientDirection = GradientDirection.Horizontal;
            this.RowsDefaultHeaderCellStyle.GradientStyle = GradientStyle.None;
            this.RowsDefaultHeaderCellStyle.ImageAlign = MultiRowContentAlignment.MiddleCenter;
            this.RowsDefaultHeaderCellStyle.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.RowsDefaultHeaderCellStyle.ImeSentenceMode = ImeSentenceMode.Conversation;
            this.RowsDefaultHeaderCellStyle.LineAdjustment = LineAdjustment.Row;
            this.RowsDefaultHeaderCellStyle.Margin = new System.Windows.Forms.Padding(0);
            this.RowsDefaultHeaderCellStyle.Multiline = MultiRowTriState.True;
            this.RowsDefaultHeaderCellStyle.Padding = new System.Windows.Forms.Padding(0);
            this.RowsDefaultHeaderCellStyle.PatternColor = System.Drawing.SystemColors.WindowText;
            this.RowsDefaultHeaderCellStyle.PatternStyle = MultiRowHatchStyle.NotDefined;
            this.RowsDefaultHeaderCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            this.RowsDefaultHeaderCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            this.RowsDefaultHeaderCellStyle.TextAdjustment = TextAdjustment.Row;
            this.RowsDefaultHeaderCellStyle.TextAlign = MultiRowContentAlignment.MiddleLeft;
            this.RowsDefaultHeaderCellStyle.TextAngle = 0F;
            this.RowsDefaultHeaderCellStyle.TextEffect = TextEffect.Baseline;
            this.RowsDefaultHeaderCellStyle.TextImageRelation = MultiRowTextImageRelation.Overlay;
            this.RowsDefaultHeaderCellStyle.TextIndent = 0;
            this.RowsDefaultHeaderCellStyle.TextVertical = MultiRowTriState.False;
            this.RowsDefaultHeaderCellStyle.UseCompatibleTextRendering = MultiRowTriState.False;
            this.RowsDefaultHeaderCellStyle.WordWrap = MultiRowTriState.True;
            this.Width = 480;
        }
    }
}
