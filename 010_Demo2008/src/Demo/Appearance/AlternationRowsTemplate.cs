/*
 * Defines a GrapeCity MultiRow template whose data row is 42 pixels high and holds two stacked
 * 21-pixel text cells, UserName over Initials, beside single cells that span both lines for
 * Gender, Company, Department, EmployedDate, Address1 and PhoneNo. A 50-pixel column header
 * section repeats the same x positions, so each header sits above its data cell. The template's
 * width of 788 equals the PhoneNo cell's x of 688 plus its width of 100.
 */
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Appearance
{
    /// <summary>
    /// Template of AlternationRows sample.
    /// </summary>
    [ToolboxItem(true)]
    public sealed class AlternationRowsTemplate : Template
    {
        /// <summary>
        /// Disposed in Dispose only when it is not null.
        /// </summary>
        private System.ComponentModel.IContainer components;
        private ColumnHeaderSection columnHeaderSection1;
        private RowHeaderCell rowHeaderCell1;
        private TextBoxCell textBoxCell2;
        private ComboBoxCell comboBoxCell1;
        private TextBoxCell textBoxCell3;
        private NumericUpDownCell numericUpDownCell1;
        /// <summary>
        /// Despite its name, this field holds a DateTimePickerCell bound to EmployedDate.
        /// </summary>
        private DateTimePickerCell textBoxCell6;
        private TextBoxCell textBoxCell4;
        private TextBoxCell textBoxCell5;
        private RowHeaderCell rowHeaderCell2;
        private ColumnHeaderCell columnHeaderCell1;
        private ColumnHeaderCell columnHeaderCell2;
        private ColumnHeaderCell columnHeaderCell3;
        private ColumnHeaderCell columnHeaderCell4;
        private ColumnHeaderCell columnHeaderCell5;
        private ColumnHeaderCell columnHeaderCell6;
        private ColumnHeaderCell columnHeaderCell7;
        private ColumnHeaderCell columnHeaderCell8;
        private CornerHeaderCell cornerHeaderCell1;
        private TextBoxCell textBoxCell1;

        /// <summary>
        /// Instanciate AlternationRowsTemplate object.
        /// </summary>
        public AlternationRowsTemplate()
        {
            // Builds every cell, style and header before the template is handed to a grid.
            this.InitializeComponent();
        }

        /// <summary>
        /// Performs application-defined tasks associated with freeing, releasing, or resetting unmanaged resources.
        /// </summary>
        /// <param name="disposing">Value that indicates whether to release both managed and unmanaged resources. false to release only unmanaged resources.</param>
        protected override void Dispose(bool disposing)
        {
            // Managed parts are released only on an explicit Dispose, not on the finalizer path.
            if (disposing && (this.components != null))
            {
                this.components.Dispose();
            }
            // The base template releases its own resources after the container.
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle2 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle3 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle4 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle5 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle6 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle7 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle8 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle9 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle10 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle11 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle12 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle13 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle14 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border1 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle dataRow0CellStyle15 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border2 = new GrapeCity.Win.MultiRow.Border();
            this.columnHeaderSection1 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
            this.cornerHeaderCell1 = new GrapeCity.Win.MultiRow.CornerHeaderCell();
            this.columnHeaderCell1 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell2 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell3 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell4 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell5 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell6 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell7 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell8 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell2 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.comboBoxCell1 = new GrapeCity.Win.MultiRow.ComboBoxCell();
            this.textBoxCell3 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.numericUpDownCell1 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
            this.textBoxCell6 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.textBoxCell4 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell5 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.rowHeaderCell2 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell1 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.textBoxCell1);
            this.Row.Cells.Add(this.textBoxCell2);
            this.Row.Cells.Add(this.comboBoxCell1);
            this.Row.Cells.Add(this.textBoxCell3);
            this.Row.Cells.Add(this.numericUpDownCell1);
            this.Row.Cells.Add(this.textBoxCell6);
            this.Row.Cells.Add(this.textBoxCell4);
            this.Row.Cells.Add(this.textBoxCell5);
            this.Row.Cells.Add(this.rowHeaderCell2);
            this.Row.Height = 42;
            // 
            // columnHeaderSection1
            // 
            this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell4);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell5);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell6);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell7);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell8);
            this.columnHeaderSection1.Height = 50;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            // 
            // cornerHeaderCell1
            // 
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 50);
            dataRow0CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.cornerHeaderCell1.Style = dataRow0CellStyle2;
            this.cornerHeaderCell1.TabIndex = 0;
            this.cornerHeaderCell1.UseVisualStyleBackColor = false;
            // 
            // columnHeaderCell1
            // 
            this.columnHeaderCell1.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.BottomLeft;
            this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new System.Drawing.Size(120, 25);
            dataRow0CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell1.Style = dataRow0CellStyle3;
            this.columnHeaderCell1.TabIndex = 1;
            this.columnHeaderCell1.UseVisualStyleBackColor = false;
            this.columnHeaderCell1.Value = "UserName";
            // 
            // columnHeaderCell2
            // 
            this.columnHeaderCell2.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.BottomLeft;
            this.columnHeaderCell2.Location = new System.Drawing.Point(50, 25);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new System.Drawing.Size(120, 25);
            dataRow0CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell2.Style = dataRow0CellStyle4;
            this.columnHeaderCell2.TabIndex = 2;
            this.columnHeaderCell2.UseVisualStyleBackColor = false;
            this.columnHeaderCell2.Value = "Initials";
            // 
            // columnHeaderCell3
            // 
            this.columnHeaderCell3.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.BottomLeft;
            this.columnHeaderCell3.Location = new System.Drawing.Point(170, 0);
            this.columnHeaderCell3.Name = "columnHeaderCell3";
            this.columnHeaderCell3.Size = new System.Drawing.Size(48, 50);
            dataRow0CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell3.Style = dataRow0CellStyle5;
            this.columnHeaderCell3.TabIndex = 3;
            this.columnHeaderCell3.UseVisualStyleBackColor = false;
            this.columnHeaderCell3.Value = "Gender";
            // 
            // columnHeaderCell4
            // 
            this.columnHeaderCell4.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.BottomLeft;
            this.columnHeaderCell4.Location = new System.Drawing.Point(218, 0);
            this.columnHeaderCell4.Name = "columnHeaderCell4";
            this.columnHeaderCell4.Size = new System.Drawing.Size(80, 50);
            dataRow0CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell4.Style = dataRow0CellStyle6;
            this.columnHeaderCell4.TabIndex = 4;
            this.columnHeaderCell4.UseVisualStyleBackColor = false;
            this.columnHeaderCell4.Value = "Company";
            // 
            // columnHeaderCell5
            // 
            this.columnHeaderCell5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan;
            this.columnHeaderCell5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.columnHeaderCell5.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.BottomLeft;
            this.columnHeaderCell5.Location = new System.Drawing.Point(298, 0);
            this.columnHeaderCell5.Name = "columnHeaderCell5";
            this.columnHeaderCell5.Size = new System.Drawing.Size(80, 50);
            dataRow0CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell5.Style = dataRow0CellStyle7;
            this.columnHeaderCell5.TabIndex = 5;
            this.columnHeaderCell5.UseVisualStyleBackColor = false;
            this.columnHeaderCell5.Value = "Department";
            // 
            // columnHeaderCell6
            // 
            this.columnHeaderCell6.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.BottomLeft;
            this.columnHeaderCell6.Location = new System.Drawing.Point(378, 0);
            this.columnHeaderCell6.Name = "columnHeaderCell6";
            this.columnHeaderCell6.Size = new System.Drawing.Size(110, 50);
            dataRow0CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell6.Style = dataRow0CellStyle8;
            this.columnHeaderCell6.TabIndex = 6;
            this.columnHeaderCell6.UseVisualStyleBackColor = false;
            this.columnHeaderCell6.Value = "EmployedDate";
            // 
            // columnHeaderCell7
            // 
            this.columnHeaderCell7.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.BottomLeft;
            this.columnHeaderCell7.Location = new System.Drawing.Point(488, 0);
            this.columnHeaderCell7.Name = "columnHeaderCell7";
            this.columnHeaderCell7.Size = new System.Drawing.Size(200, 50);
            dataRow0CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell7.Style = dataRow0CellStyle9;
            this.columnHeaderCell7.TabIndex = 7;
            this.columnHeaderCell7.UseVisualStyleBackColor = false;
            this.columnHeaderCell7.Value = "Address";
            // 
            // columnHeaderCell8
            // 
            this.columnHeaderCell8.GutterStyles = GrapeCity.Win.MultiRow.GutterStyles.BottomLeft;
            this.columnHeaderCell8.Location = new System.Drawing.Point(688, 0);
            this.columnHeaderCell8.Name = "columnHeaderCell8";
            this.columnHeaderCell8.Size = new System.Drawing.Size(100, 50);
            dataRow0CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.columnHeaderCell8.Style = dataRow0CellStyle10;
            this.columnHeaderCell8.TabIndex = 8;
            this.columnHeaderCell8.UseVisualStyleBackColor = false;
            this.columnHeaderCell8.Value = "PhoneNo";
            // 
            // rowHeaderCell1
            // 
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(50, 42);
            dataRow0CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.rowHeaderCell1.Style = dataRow0CellStyle11;
            this.rowHeaderCell1.TabIndex = 0;
            this.rowHeaderCell1.ValueFormat = "%1%";
            // 
            // textBoxCell2
            // 
            this.textBoxCell2.DataField = "Initials";
            this.textBoxCell2.Location = new System.Drawing.Point(50, 21);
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
            this.comboBoxCell1.Location = new System.Drawing.Point(170, 0);
            this.comboBoxCell1.Name = "comboBoxCell1";
            this.comboBoxCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Focused;
            this.comboBoxCell1.Size = new System.Drawing.Size(48, 42);
            this.comboBoxCell1.TabIndex = 3;
            // 
            // textBoxCell3
            // 
            this.textBoxCell3.DataField = "Company";
            this.textBoxCell3.Location = new System.Drawing.Point(218, 0);
            this.textBoxCell3.Name = "textBoxCell3";
            this.textBoxCell3.Size = new System.Drawing.Size(80, 42);
            this.textBoxCell3.TabIndex = 4;
            // 
            // numericUpDownCell1
            // 
            this.numericUpDownCell1.DataField = "Department";
            this.numericUpDownCell1.Location = new System.Drawing.Point(298, 0);
            this.numericUpDownCell1.Minimum = new decimal(new int[] {
            0,
            0,
            0,
            0});
            this.numericUpDownCell1.Name = "numericUpDownCell1";
            this.numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Focused;
            this.numericUpDownCell1.Size = new System.Drawing.Size(80, 42);
            dataRow0CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.numericUpDownCell1.Style = dataRow0CellStyle12;
            this.numericUpDownCell1.TabIndex = 5;
            // 
            // textBoxCell6
            // 
            this.textBoxCell6.DataField = "EmployedDate";
            this.textBoxCell6.Location = new System.Drawing.Point(378, 0);
            this.textBoxCell6.Name = "textBoxCell6";
            this.textBoxCell6.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Focused;
            this.textBoxCell6.Size = new System.Drawing.Size(110, 42);
            dataRow0CellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off;
            dataRow0CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell6.Style = dataRow0CellStyle13;
            this.textBoxCell6.TabIndex = 6;
            // 
            // textBoxCell4
            // 
            this.textBoxCell4.DataField = "Address1";
            this.textBoxCell4.Location = new System.Drawing.Point(488, 0);
            this.textBoxCell4.Name = "textBoxCell4";
            this.textBoxCell4.Size = new System.Drawing.Size(200, 42);
            this.textBoxCell4.TabIndex = 7;
            // 
            // textBoxCell5
            // 
            this.textBoxCell5.DataField = "PhoneNo";
            this.textBoxCell5.Location = new System.Drawing.Point(688, 0);
            this.textBoxCell5.Name = "textBoxCell5";
            this.textBoxCell5.Size = new System.Drawing.Size(100, 42);
            this.textBoxCell5.TabIndex = 8;
            // 
            // rowHeaderCell2
            // 
            this.rowHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell2.Location = new System.Drawing.Point(-96, 0);
            this.rowHeaderCell2.Name = "rowHeaderCell2";
            this.rowHeaderCell2.Size = new System.Drawing.Size(50, 21);
            this.rowHeaderCell2.TabIndex = 17;
            this.rowHeaderCell2.UseVisualStyleBackColor = false;
            this.rowHeaderCell2.ValueFormat = "%1%";
            // 
            // textBoxCell1
            // 
            this.textBoxCell1.DataField = "UserName";
            this.textBoxCell1.Location = new System.Drawing.Point(50, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new System.Drawing.Size(120, 21);
            this.textBoxCell1.TabIndex = 1;
            // 
            // AlternationRowsTemplate
            // 
            this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            this.columnHeaderSection1});
            dataRow0CellStyle14.BackColor = System.Drawing.SystemColors.Control;
            dataRow0CellStyle14.Border = border1;
            dataRow0CellStyle14.DisabledBackColor = System.Drawing.SystemColors.Control;
            dataRow0CellStyle14.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            dataRow0CellStyle14.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            dataRow0CellStyle14.ForeColor = System.Drawing.SystemColors.WindowText;
            dataRow0CellStyle14.Format = "";
            dataRow0CellStyle14.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.LeftToRight;
            dataRow0CellStyle14.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid;
            dataRow0CellStyle14.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            dataRow0CellStyle14.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            dataRow0CellStyle14.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None;
            dataRow0CellStyle14.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Enabled;
            dataRow0CellStyle14.Margin = new System.Windows.Forms.Padding(0);
            dataRow0CellStyle14.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            dataRow0CellStyle14.Padding = new System.Windows.Forms.Padding(0);
            dataRow0CellStyle14.PatternColor = System.Drawing.SystemColors.WindowText;
            dataRow0CellStyle14.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None;
            dataRow0CellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataRow0CellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataRow0CellStyle14.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Enabled;
            dataRow0CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            dataRow0CellStyle14.TextAngle = 0F;
            dataRow0CellStyle14.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Opaque;
            dataRow0CellStyle14.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.None;
            dataRow0CellStyle14.TextIndent = 0;
            dataRow0CellStyle14.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            dataRow0CellStyle14.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            dataRow0CellStyle14.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.ColumnHeadersDefaultHeaderCellStyle = dataRow0CellStyle14;
            dataRow0CellStyle15.BackColor = System.Drawing.SystemColors.Control;
            dataRow0CellStyle15.Border = border2;
            dataRow0CellStyle15.DisabledBackColor = System.Drawing.SystemColors.Control;
            dataRow0CellStyle15.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            dataRow0CellStyle15.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            dataRow0CellStyle15.ForeColor = System.Drawing.SystemColors.WindowText;
            dataRow0CellStyle15.Format = "";
            dataRow0CellStyle15.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.LeftToRight;
            dataRow0CellStyle15.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid;
            dataRow0CellStyle15.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            dataRow0CellStyle15.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            dataRow0CellStyle15.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None;
            dataRow0CellStyle15.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Enabled;
            dataRow0CellStyle15.Margin = new System.Windows.Forms.Padding(0);
            dataRow0CellStyle15.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            dataRow0CellStyle15.Padding = new System.Windows.Forms.Padding(0);
            dataRow0CellStyle15.PatternColor = System.Drawing.SystemColors.WindowText;
            dataRow0CellStyle15.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None;
            dataRow0CellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataRow0CellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataRow0CellStyle15.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Enabled;
            dataRow0CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            dataRow0CellStyle15.TextAngle = 0F;
            dataRow0CellStyle15.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Opaque;
            dataRow0CellStyle15.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.None;
            dataRow0CellStyle15.TextIndent = 0;
            dataRow0CellStyle15.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            dataRow0CellStyle15.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            dataRow0CellStyle15.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.RowsDefaultHeaderCellStyle = dataRow0CellStyle15;
            this.Width = 788;
        }
        #endregion
    }
}
