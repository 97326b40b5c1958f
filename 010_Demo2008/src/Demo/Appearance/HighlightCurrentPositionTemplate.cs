/*
 * Builds a MultiRow grid template with one row of nine data-bound cells under a column header
 * section of eight orange-backed header cells plus a corner cell. The constructor runs
 * InitializeComponent, which creates every cell, adds the row cells in tab order and sets the
 * template width to 940. Each header cell shares its x position and width with the row cell
 * beneath it. For example, UserName spans x 50 to 150 in both, so the headers line up with the
 * columns.
 */
namespace Demo.Appearance {
    using System;    
    using System.ComponentModel;
    using System.Drawing;

    using GrapeCity.Win.MultiRow;
    
    // <summary>
    //  Appearance/HighlightCurrentPosition セルボーダーサンプル(テンプレート).
    // </summary>
    // <remarks>
    // カレントポジションのセルを強調表示させます。
    // </remarks>
    [ToolboxItem(true)]
    public sealed class HighlightCurrentPositionTemplate : Template {
        /// <summary>
        /// Container released in Dispose; it is null-checked there before use.
        /// </summary>
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// Holds the eight column headers and the corner cell; it is 25 pixels high against the
        /// row's 21.
        /// </summary>
        private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell2;
        private GrapeCity.Win.MultiRow.ComboBoxCell comboBoxCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell3;
        private GrapeCity.Win.MultiRow.NumericUpDownCell numericUpDownCell1;
        /// <summary>
        /// Date picker bound to EmployedDate, 110 wide at x 530 to match its header.
        /// </summary>
        private GrapeCity.Win.MultiRow.DateTimePickerCell textBoxCell6;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell4;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell5;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell3;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell4;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell5;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell6;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell7;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell8;
        private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;

        // <summary>
        // HighlightCurrentPositionTemplateクラスの新しいインスタンスを
        // 初期化します。
        // </summary>
        public HighlightCurrentPositionTemplate() {
            // この呼び出しはデザイナーで必要です。
            this.InitializeComponent();
        }

        /// <summary>
        /// Only an explicit disposal (disposing true) releases the container; the base class is
        /// always disposed last.
        /// </summary>
        protected override void Dispose(bool disposing) {
            if (disposing && this.components != null) {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

        //  <summary>
        //  デザイナ サポートに必要なメソッドです。このメソッドの内容を 
        //  コード エディタで変更しないでください。
        //  </summary>
        private void InitializeComponent() {
            this.columnHeaderSection1 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
            this.columnHeaderCell1 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell2 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell3 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell4 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell5 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell6 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell7 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell8 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.cornerHeaderCell1 = new GrapeCity.Win.MultiRow.CornerHeaderCell();
            this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.textBoxCell1 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell2 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.comboBoxCell1 = new GrapeCity.Win.MultiRow.ComboBoxCell();
            this.textBoxCell3 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.numericUpDownCell1 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
            this.textBoxCell6 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.textBoxCell4 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell5 = new GrapeCity.Win.MultiRow.TextBoxCell();

            // ************** Cells *************** 
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.textBoxCell1);
            this.Row.Cells.Add(this.textBoxCell2);
            this.Row.Cells.Add(this.comboBoxCell1);
            this.Row.Cells.Add(this.textBoxCell3);
            this.Row.Cells.Add(this.numericUpDownCell1);
            this.Row.Cells.Add(this.textBoxCell6);
            this.Row.Cells.Add(this.textBoxCell4);
            this.Row.Cells.Add(this.textBoxCell5);


            this.Row.Height = 21;
            columnHeaderSection1.Cells.AddRange(new GrapeCity.Win.MultiRow.CellBase[] {
               this.columnHeaderCell1,
               this.columnHeaderCell2,
               this.columnHeaderCell3,
               this.columnHeaderCell4,
               this.columnHeaderCell5,
               this.columnHeaderCell6,
               this.columnHeaderCell7,
               this.columnHeaderCell8,
               this.cornerHeaderCell1});
            columnHeaderSection1.Height = 25;
            columnHeaderSection1.Name = "columnHeaderSection1";
            columnHeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            columnHeaderCell1.FlatAppearance.BorderSize = 1;
            columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
            columnHeaderCell1.Name = "columnHeaderCell1";
            columnHeaderCell1.Size = new System.Drawing.Size(100, 25);
            columnHeaderCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            columnHeaderCell1.TabIndex = 0;
            columnHeaderCell1.UseVisualStyleBackColor = false;
            columnHeaderCell1.Value = "UserName";
            columnHeaderCell2.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            columnHeaderCell2.FlatAppearance.BorderSize = 1;
            columnHeaderCell2.Location = new System.Drawing.Point(150, 0);
            columnHeaderCell2.Name = "columnHeaderCell2";
            columnHeaderCell2.Size = new System.Drawing.Size(100, 25);
            columnHeaderCell2.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            columnHeaderCell2.TabIndex = 1;
            columnHeaderCell2.UseVisualStyleBackColor = false;
            columnHeaderCell2.Value = "Initials";
            columnHeaderCell3.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            columnHeaderCell3.FlatAppearance.BorderSize = 1;
            columnHeaderCell3.Location = new System.Drawing.Point(250, 0);
            columnHeaderCell3.Name = "columnHeaderCell3";
            columnHeaderCell3.Size = new System.Drawing.Size(100, 25);
            columnHeaderCell3.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            columnHeaderCell3.TabIndex = 2;
            columnHeaderCell3.UseVisualStyleBackColor = false;
            columnHeaderCell3.Value = "Gender";
            columnHeaderCell4.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            columnHeaderCell4.FlatAppearance.BorderSize = 1;
            columnHeaderCell4.Location = new System.Drawing.Point(350, 0);
            columnHeaderCell4.Name = "columnHeaderCell4";
            columnHeaderCell4.Size = new System.Drawing.Size(100, 25);
            columnHeaderCell4.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            columnHeaderCell4.TabIndex = 3;
            columnHeaderCell4.UseVisualStyleBackColor = false;
            columnHeaderCell4.Value = "Company";
            columnHeaderCell5.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            columnHeaderCell5.FlatAppearance.BorderSize = 1;
            columnHeaderCell5.Location = new System.Drawing.Point(450, 0);
            columnHeaderCell5.Name = "columnHeaderCell5";
            columnHeaderCell5.Size = new System.Drawing.Size(80, 25);
            columnHeaderCell5.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            columnHeaderCell5.TabIndex = 4;
            columnHeaderCell5.UseVisualStyleBackColor = false;
            columnHeaderCell5.Value = "Department";
            columnHeaderCell6.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            columnHeaderCell6.FlatAppearance.BorderSize = 1;
            columnHeaderCell6.Location = new System.Drawing.Point(530, 0);
            columnHeaderCell6.Name = "columnHeaderCell6";
            columnHeaderCell6.Size = new System.Drawing.Size(110, 25);
            columnHeaderCell6.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            columnHeaderCell6.TabIndex = 5;
            columnHeaderCell6.UseVisualStyleBackColor = false;
            columnHeaderCell6.Value = "EmployedDate";
            columnHeaderCell7.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            columnHeaderCell7.FlatAppearance.BorderSize = 1;
            columnHeaderCell7.Location = new System.Drawing.Point(640, 0);
            columnHeaderCell7.Name = "columnHeaderCell7";
            columnHeaderCell7.Size = new System.Drawing.Size(200, 25);
            columnHeaderCell7.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            columnHeaderCell7.TabIndex = 6;
            columnHeaderCell7.UseVisualStyleBackColor = false;
            columnHeaderCell7.Value = "Address";
            columnHeaderCell8.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            columnHeaderCell8.FlatAppearance.BorderSize = 1;
            columnHeaderCell8.Location = new System.Drawing.Point(840, 0);
            columnHeaderCell8.Name = "columnHeaderCell8";
            columnHeaderCell8.Size = new System.Drawing.Size(100, 25);
            columnHeaderCell8.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54),Border = new GrapeCity.Win.MultiRow.Border(){Outline=new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double,System.Drawing.Color.Silver)}, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            columnHeaderCell8.TabIndex = 7;
            columnHeaderCell8.UseVisualStyleBackColor = false;
            columnHeaderCell8.Value = "PhoneNo";
            cornerHeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            cornerHeaderCell1.FlatAppearance.BorderSize = 1;
            cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            cornerHeaderCell1.Name = "cornerHeaderCell1";
            cornerHeaderCell1.Size = new System.Drawing.Size(50, 25);
            cornerHeaderCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            cornerHeaderCell1.TabIndex = 8;
            cornerHeaderCell1.UseVisualStyleBackColor = false;
            rowHeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Silver;
            rowHeaderCell1.FlatAppearance.BorderSize = 1;
            rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            rowHeaderCell1.Name = "rowHeaderCell1";
            rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
            rowHeaderCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() { BackColor = System.Drawing.Color.FromArgb(255, 177, 54), SelectionBackColor = System.Drawing.Color.FromArgb(255, 177, 54), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
            rowHeaderCell1.TabIndex = 0;
            rowHeaderCell1.ValueFormat = "%1%";
            textBoxCell1.DataField = "UserName";
            textBoxCell1.Location = new System.Drawing.Point(50, 0);
            textBoxCell1.Name = "textBoxCell1";
            textBoxCell1.Size = new System.Drawing.Size(100, 21);
            textBoxCell1.TabIndex = 1;
            textBoxCell2.DataField = "Initials";
            textBoxCell2.Location = new System.Drawing.Point(150, 0);
            textBoxCell2.Name = "textBoxCell2";
            textBoxCell2.Size = new System.Drawing.Size(100, 21);
            textBoxCell2.TabIndex = 2;
            comboBoxCell1.DataField = "Gender";
            comboBoxCell1.Items.AddRange(new object[] {
                "F",
                "M"});
            comboBoxCell1.Location = new System.Drawing.Point(250, 0);
            comboBoxCell1.Name = "comboBoxCell1";
            comboBoxCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always;
            comboBoxCell1.Size = new System.Drawing.Size(100, 21);
            comboBoxCell1.TabIndex = 3;
            textBoxCell3.DataField = "Company";
            textBoxCell3.Location = new System.Drawing.Point(350, 0);
            textBoxCell3.Name = "textBoxCell3";
            textBoxCell3.Size = new System.Drawing.Size(100, 21);
            textBoxCell3.TabIndex = 4;
            numericUpDownCell1.DataField = "Department";
            numericUpDownCell1.Location = new System.Drawing.Point(450, 0);
            numericUpDownCell1.Minimum = new decimal(new int[] {
            0,
            0,
            0,
            0});
            numericUpDownCell1.Name = "numericUpDownCell1";
            numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always;
            numericUpDownCell1.Style = new GrapeCity.Win.MultiRow.CellStyle() { TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight };
            numericUpDownCell1.TabIndex = 5;
            textBoxCell6.DataField = "EmployedDate";
            textBoxCell6.Location = new System.Drawing.Point(530, 0);
            textBoxCell6.Name = "textBoxCell6";
            textBoxCell6.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always;
            textBoxCell6.Size = new System.Drawing.Size(110, 21);
            textBoxCell6.Style = new GrapeCity.Win.MultiRow.CellStyle() { ImeMode = System.Windows.Forms.ImeMode.Off, TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight };
            textBoxCell6.TabIndex = 6;
            textBoxCell4.DataField = "Address1";
            textBoxCell4.Location = new System.Drawing.Point(640, 0);
            textBoxCell4.Name = "textBoxCell4";
            textBoxCell4.Size = new System.Drawing.Size(200, 21);
            textBoxCell4.TabIndex = 7;
            textBoxCell5.DataField = "PhoneNo";
            textBoxCell5.Location = new System.Drawing.Point(840, 0);
            textBoxCell5.Name = "textBoxCell5";
            textBoxCell5.Size = new System.Drawing.Size(100, 21);
            textBoxCell5.TabIndex = 8;

            // *** HeaderCells *** 
            this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            this.columnHeaderSection1});

            this.ColumnHeadersDefaultHeaderCellStyle = new GrapeCity.Win.MultiRow.CellStyle() {
                    BackColor = System.Drawing.SystemColors.Control,
                    Border = new GrapeCity.Win.MultiRow.Border(),
                    DisabledBackColor = System.Drawing.SystemColors.Control,
                    DisabledForeColor = System.Drawing.SystemColors.GrayText,
                    Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))),
                    ForeColor = System.Drawing.SystemColors.WindowText,
                    Format = "",
                    GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.FromTopLeftToBottomRight,
                    GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Horizontal,
                    ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter,
                    ImeMode = System.Windows.Forms.ImeMode.NoControl,
                    ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None,
                    LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.GridSize,
                    Margin = new System.Windows.Forms.Padding(0),
                    Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.False,
                    Padding = new System.Windows.Forms.Padding(0),
                    PatternColor = System.Drawing.SystemColors.WindowText,
                    PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotSet,
                    SelectionBackColor = System.Drawing.SystemColors.Highlight,
                    SelectionForeColor = System.Drawing.SystemColors.HighlightText,
                    TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.GridSize,
                    TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft,
                    TextAngle = 0F,
                    TextEffect = GrapeCity.Win.MultiRow.TextEffect.None,
                    TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay,
                    TextIndent = 0,
                    TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.True,
                    UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.True,
                    WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False};

            this.RowsDefaultHeaderCellStyle = new GrapeCity.Win.MultiRow.CellStyle() {
                    BackColor = System.Drawing.SystemColors.Control,
                    Border = new GrapeCity.Win.MultiRow.Border(),
                    DisabledBackColor = System.Drawing.SystemColors.Control,
                    DisabledForeColor = System.Drawing.SystemColors.GrayText,
                    Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))),
                    ForeColor = System.Drawing.SystemColors.WindowText,
                    Format = "",
                    GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.FromTopLeftToBottomRight,
                    GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Horizontal,
                    ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter,
                    ImeMode = System.Windows.Forms.ImeMode.NoControl,
                    ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.None,
                    LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.GridSize,
                    Margin = new System.Windows.Forms.Padding(0),
                    Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.False,
                    Padding = new System.Windows.Forms.Padding(0),
                    PatternColor = System.Drawing.SystemColors.WindowText,
                    PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotSet,
                    SelectionBackColor = System.Drawing.SystemColors.Highlight,
                    SelectionForeColor = System.Drawing.SystemColors.HighlightText,
                    TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.GridSize,
                    TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft,
                    TextAngle = 0F,
                    TextEffect = GrapeCity.Win.MultiRow.TextEffect.None,
                    TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay,
                    TextIndent = 0,
                    TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.True,
                    UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.True,
                    WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False};

            this.Width = 940;
        }
    }
}
