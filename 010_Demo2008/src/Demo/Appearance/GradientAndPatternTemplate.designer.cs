namespace Demo.Appearance
{
    using GrapeCity.Win.MultiRow;

    [System.ComponentModel.ToolboxItem(true)]
    public sealed class GradientAndPatternTemplate : Template
    {
        /// <summary>
        /// 必要なデザイナ変数です。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        public GradientAndPatternTemplate()
        {
            InitializeComponent();
        }

        /// <summary>
        /// 使用中のリソースをすべてクリーンアップします。
        /// </summary>
        /// <param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region コンポーネント デザイナで生成されたコード

        /// <summary>
        /// デザイナ サポートに必要なメソッドです。このメソッドの内容を
        /// コード エディタで変更しないでください。
        /// </summary>
        private void InitializeComponent()
        {
            CellStyle cellStyle1 = new CellStyle();
            Border border1 = new Border();
            CellStyle cellStyle2 = new CellStyle();
            Border border2 = new Border();
            CellStyle cellStyle3 = new CellStyle();
            Border border3 = new Border();
            CellStyle cellStyle4 = new CellStyle();
            Border border4 = new Border();
            CellStyle cellStyle5 = new CellStyle();
            Border border5 = new Border();
            CellStyle cellStyle6 = new CellStyle();
            Border border6 = new Border();
            CellStyle cellStyle7 = new CellStyle();
            Border border7 = new Border();
            CellStyle cellStyle8 = new CellStyle();
            Border border8 = new Border();
            CellStyle cellStyle9 = new CellStyle();
            Border border9 = new Border();
            CellStyle cellStyle10 = new CellStyle();
            Border border10 = new Border();
            CellStyle cellStyle11 = new CellStyle();
            Border border11 = new Border();
            CellStyle cellStyle12 = new CellStyle();
            Border border12 = new Border();
            CellStyle cellStyle13 = new CellStyle();
            Border border13 = new Border();
            CellStyle cellStyle14 = new CellStyle();
            Border border14 = new Border();
            CellStyle cellStyle15 = new CellStyle();
            Border border15 = new Border();
            CellStyle cellStyle16 = new CellStyle();
            CellStyle cellStyle17 = new CellStyle();
            CellStyle cellStyle18 = new CellStyle();
            CellStyle cellStyle19 = new CellStyle();
            CellStyle cellStyle20 = new CellStyle();
            CellStyle cellStyle21 = new CellStyle();
            CellStyle cellStyle22 = new CellStyle();
            CellStyle cellStyle23 = new CellStyle();
            CellStyle cellStyle24 = new CellStyle();
            CellStyle cellStyle25 = new CellStyle();
            CellStyle cellStyle26 = new CellStyle();
            CellStyle cellStyle27 = new CellStyle();
            CellStyle cellStyle28 = new CellStyle();
            CellStyle cellStyle29 = new CellStyle();
            Border border16 = new Border();
            CellStyle cellStyle30 = new CellStyle();
            Border border17 = new Border();
            this.columnHeaderSection1 = new ColumnHeaderSection();
            this.columnHeaderCell1 = new ColumnHeaderCell();
            this.columnHeaderCell2 = new ColumnHeaderCell();
            this.columnHeaderCell3 = new ColumnHeaderCell();
            this.columnHeaderCell4 = new ColumnHeaderCell();
            this.columnHeaderCell5 = new ColumnHeaderCell();
            this.columnHeaderCell6 = new ColumnHeaderCell();
            this.columnHeaderCell7 = new ColumnHeaderCell();
            this.columnHeaderCell8 = new ColumnHeaderCell();
            this.cornerHeaderCell1 = new CornerHeaderCell();
            this.columnHeaderCell9 = new ColumnHeaderCell();
            this.columnHeaderCell10 = new ColumnHeaderCell();
            this.columnHeaderCell11 = new ColumnHeaderCell();
            this.columnHeaderCell12 = new ColumnHeaderCell();
            this.columnHeaderCell13 = new ColumnHeaderCell();
            this.rowHeaderCell1 = new RowHeaderCell();
            this.textBoxCell1 = new TextBoxCell();
            this.textBoxCell2 = new TextBoxCell();
            this.textBoxCell3 = new TextBoxCell();
            this.textBoxCell4 = new TextBoxCell();
            this.textBoxCell5 = new TextBoxCell();
            this.textBoxCell6 = new TextBoxCell();
            this.textBoxCell7 = new TextBoxCell();
            this.textBoxCell8 = new TextBoxCell();
            this.textBoxCell9 = new TextBoxCell();
            this.textBoxCell10 = new TextBoxCell();
            this.textBoxCell11 = new TextBoxCell();
            this.textBoxCell12 = new TextBoxCell();
            this.textBoxCell13 = new TextBoxCell();
            // 
            // GradientAndPatternTemplate
            // 
            this.Row.Cells.Add(this.textBoxCell1);
            this.Row.Cells.Add(this.textBoxCell2);
            this.Row.Cells.Add(this.textBoxCell3);
            this.Row.Cells.Add(this.textBoxCell4);
            this.Row.Cells.Add(this.textBoxCell5);
            this.Row.Cells.Add(this.textBoxCell6);
            this.Row.Cells.Add(this.textBoxCell7);
            this.Row.Cells.Add(this.textBoxCell8);
            this.Row.Cells.Add(this.rowHeaderCell1);
            this.Row.Cells.Add(this.textBoxCell9);
            this.Row.Cells.Add(this.textBoxCell10);
            this.Row.Cells.Add(this.textBoxCell11);
            this.Row.Cells.Add(this.textBoxCell12);
            this.Row.Cells.Add(this.textBoxCell13);
            this.Row.Height = 84;
            // 
            // columnHeaderSection1
            // 
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell4);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell5);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell6);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell7);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell8);
            this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell9);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell10);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell11);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell12);
            this.columnHeaderSection1.Cells.Add(this.columnHeaderCell13);
            this.columnHeaderSection1.Height = 80;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            // 
            // columnHeaderCell1
            // 
            this.columnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell1.GutterStyles = GutterStyles.None;
            this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new System.Drawing.Size(100, 20);
            border1.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle1.Border = border1;
            this.columnHeaderCell1.Style = cellStyle1;
            this.columnHeaderCell1.TabIndex = 0;
            this.columnHeaderCell1.UseVisualStyleBackColor = false;
            this.columnHeaderCell1.Value = "A";
            // 
            // columnHeaderCell2
            // 
            this.columnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell2.GutterStyles = GutterStyles.None;
            this.columnHeaderCell2.Location = new System.Drawing.Point(50, 20);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new System.Drawing.Size(100, 20);
            border2.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle2.Border = border2;
            this.columnHeaderCell2.Style = cellStyle2;
            this.columnHeaderCell2.TabIndex = 1;
            this.columnHeaderCell2.UseVisualStyleBackColor = false;
            this.columnHeaderCell2.Value = "B";
            // 
            // columnHeaderCell3
            // 
            this.columnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell3.GutterStyles = GutterStyles.None;
            this.columnHeaderCell3.Location = new System.Drawing.Point(50, 40);
            this.columnHeaderCell3.Name = "columnHeaderCell3";
            this.columnHeaderCell3.Size = new System.Drawing.Size(100, 20);
            border3.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle3.Border = border3;
            this.columnHeaderCell3.Style = cellStyle3;
            this.columnHeaderCell3.TabIndex = 2;
            this.columnHeaderCell3.UseVisualStyleBackColor = false;
            this.columnHeaderCell3.Value = "C";
            // 
            // columnHeaderCell4
            // 
            this.columnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell4.GutterStyles = GutterStyles.None;
            this.columnHeaderCell4.Location = new System.Drawing.Point(50, 60);
            this.columnHeaderCell4.Name = "columnHeaderCell4";
            this.columnHeaderCell4.Size = new System.Drawing.Size(100, 20);
            border4.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle4.Border = border4;
            this.columnHeaderCell4.Style = cellStyle4;
            this.columnHeaderCell4.TabIndex = 3;
            this.columnHeaderCell4.UseVisualStyleBackColor = false;
            this.columnHeaderCell4.Value = "D";
            // 
            // columnHeaderCell5
            // 
            this.columnHeaderCell5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan;
            this.columnHeaderCell5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.columnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell5.GutterStyles = GutterStyles.None;
            this.columnHeaderCell5.Location = new System.Drawing.Point(155, 0);
            this.columnHeaderCell5.Name = "columnHeaderCell5";
            this.columnHeaderCell5.Size = new System.Drawing.Size(300, 20);
            border5.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle5.Border = border5;
            this.columnHeaderCell5.Style = cellStyle5;
            this.columnHeaderCell5.TabIndex = 4;
            this.columnHeaderCell5.UseVisualStyleBackColor = false;
            this.columnHeaderCell5.Value = "E";
            // 
            // columnHeaderCell6
            // 
            this.columnHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell6.GutterStyles = GutterStyles.None;
            this.columnHeaderCell6.Location = new System.Drawing.Point(155, 20);
            this.columnHeaderCell6.Name = "columnHeaderCell6";
            this.columnHeaderCell6.Size = new System.Drawing.Size(100, 20);
            border6.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle6.Border = border6;
            this.columnHeaderCell6.Style = cellStyle6;
            this.columnHeaderCell6.TabIndex = 5;
            this.columnHeaderCell6.UseVisualStyleBackColor = false;
            this.columnHeaderCell6.Value = "F";
            // 
            // columnHeaderCell7
            // 
            this.columnHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell7.GutterStyles = GutterStyles.None;
            this.columnHeaderCell7.Location = new System.Drawing.Point(155, 40);
            this.columnHeaderCell7.Name = "columnHeaderCell7";
            this.columnHeaderCell7.Size = new System.Drawing.Size(100, 20);
            border7.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle7.Border = border7;
            this.columnHeaderCell7.Style = cellStyle7;
            this.columnHeaderCell7.TabIndex = 6;
            this.columnHeaderCell7.UseVisualStyleBackColor = false;
            this.columnHeaderCell7.Value = "G";
            // 
            // columnHeaderCell8
            // 
            this.columnHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell8.GutterStyles = GutterStyles.None;
            this.columnHeaderCell8.Location = new System.Drawing.Point(155, 60);
            this.columnHeaderCell8.Name = "columnHeaderCell8";
            this.columnHeaderCell8.Size = new System.Drawing.Size(100, 20);
            border8.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle8.Border = border8;
            this.columnHeaderCell8.Style = cellStyle8;
            this.columnHeaderCell8.TabIndex = 7;
            this.columnHeaderCell8.UseVisualStyleBackColor = false;
            this.columnHeaderCell8.Value = "H";
            // 
            // cornerHeaderCell1
            // 
            this.cornerHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 80);
            border9.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle9.Border = border9;
            this.cornerHeaderCell1.Style = cellStyle9;
            this.cornerHeaderCell1.TabIndex = 8;
            this.cornerHeaderCell1.UseVisualStyleBackColor = false;
            // 
            // columnHeaderCell9
            // 
            this.columnHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell9.GutterStyles = GutterStyles.None;
            this.columnHeaderCell9.Location = new System.Drawing.Point(255, 20);
            this.columnHeaderCell9.Name = "columnHeaderCell9";
            this.columnHeaderCell9.Size = new System.Drawing.Size(100, 60);
            border10.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle10.Border = border10;
            this.columnHeaderCell9.Style = cellStyle10;
            this.columnHeaderCell9.TabIndex = 9;
            this.columnHeaderCell9.UseVisualStyleBackColor = false;
            this.columnHeaderCell9.Value = "I";
            // 
            // columnHeaderCell10
            // 
            this.columnHeaderCell10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan;
            this.columnHeaderCell10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.columnHeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell10.GutterStyles = GutterStyles.None;
            this.columnHeaderCell10.Location = new System.Drawing.Point(355, 20);
            this.columnHeaderCell10.Name = "columnHeaderCell10";
            this.columnHeaderCell10.Size = new System.Drawing.Size(100, 60);
            border11.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle11.Border = border11;
            this.columnHeaderCell10.Style = cellStyle11;
            this.columnHeaderCell10.TabIndex = 10;
            this.columnHeaderCell10.UseVisualStyleBackColor = false;
            this.columnHeaderCell10.Value = "J";
            // 
            // columnHeaderCell11
            // 
            this.columnHeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell11.GutterStyles = GutterStyles.None;
            this.columnHeaderCell11.Location = new System.Drawing.Point(460, 0);
            this.columnHeaderCell11.Name = "columnHeaderCell11";
            this.columnHeaderCell11.Size = new System.Drawing.Size(100, 20);
            border12.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle12.Border = border12;
            this.columnHeaderCell11.Style = cellStyle12;
            this.columnHeaderCell11.TabIndex = 11;
            this.columnHeaderCell11.UseVisualStyleBackColor = false;
            this.columnHeaderCell11.Value = "K";
            // 
            // columnHeaderCell12
            // 
            this.columnHeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell12.GutterStyles = GutterStyles.None;
            this.columnHeaderCell12.Location = new System.Drawing.Point(460, 20);
            this.columnHeaderCell12.Name = "columnHeaderCell12";
            this.columnHeaderCell12.Size = new System.Drawing.Size(100, 20);
            border13.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle13.Border = border13;
            this.columnHeaderCell12.Style = cellStyle13;
            this.columnHeaderCell12.TabIndex = 12;
            this.columnHeaderCell12.UseVisualStyleBackColor = false;
            this.columnHeaderCell12.Value = "L";
            // 
            // columnHeaderCell13
            // 
            this.columnHeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.columnHeaderCell13.GutterStyles = GutterStyles.None;
            this.columnHeaderCell13.Location = new System.Drawing.Point(460, 40);
            this.columnHeaderCell13.Name = "columnHeaderCell13";
            this.columnHeaderCell13.Size = new System.Drawing.Size(100, 40);
            border14.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle14.Border = border14;
            this.columnHeaderCell13.Style = cellStyle14;
            this.columnHeaderCell13.TabIndex = 13;
            this.columnHeaderCell13.UseVisualStyleBackColor = false;
            this.columnHeaderCell13.Value = "M";
            // 
            // rowHeaderCell1
            // 
            this.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(50, 84);
            border15.Outline = new Line(LineStyle.Hair, System.Drawing.Color.Silver);
            cellStyle15.Border = border15;
            this.rowHeaderCell1.Style = cellStyle15;
            this.rowHeaderCell1.TabIndex = 8;
            this.rowHeaderCell1.UseVisualStyleBackColor = false;
            this.rowHeaderCell1.ValueFormat = "%1%";
            // 
            // textBoxCell1
            // 
            this.textBoxCell1.Location = new System.Drawing.Point(50, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new System.Drawing.Size(100, 21);
            cellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle16.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell1.Style = cellStyle16;
            this.textBoxCell1.TabIndex = 0;
            // 
            // textBoxCell2
            // 
            this.textBoxCell2.Location = new System.Drawing.Point(50, 21);
            this.textBoxCell2.Name = "textBoxCell2";
            this.textBoxCell2.Size = new System.Drawing.Size(100, 21);
            cellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle17.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell2.Style = cellStyle17;
            this.textBoxCell2.TabIndex = 1;
            // 
            // textBoxCell3
            // 
            this.textBoxCell3.Location = new System.Drawing.Point(50, 42);
            this.textBoxCell3.Name = "textBoxCell3";
            this.textBoxCell3.Size = new System.Drawing.Size(100, 21);
            cellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle18.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell3.Style = cellStyle18;
            this.textBoxCell3.TabIndex = 2;
            // 
            // textBoxCell4
            // 
            this.textBoxCell4.Location = new System.Drawing.Point(50, 63);
            this.textBoxCell4.Name = "textBoxCell4";
            this.textBoxCell4.Size = new System.Drawing.Size(100, 21);
            cellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle19.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell4.Style = cellStyle19;
            this.textBoxCell4.TabIndex = 3;
            // 
            // textBoxCell5
            // 
            this.textBoxCell5.Location = new System.Drawing.Point(155, 0);
            this.textBoxCell5.Name = "textBoxCell5";
            this.textBoxCell5.Size = new System.Drawing.Size(300, 21);
            cellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle20.SelectionForeColor = System.Drawing.Color.Black;
            cellStyle20.TextAlign = MultiRowContentAlignment.MiddleRight;
            this.textBoxCell5.Style = cellStyle20;
            this.textBoxCell5.TabIndex = 4;
            // 
            // textBoxCell6
            // 
            this.textBoxCell6.Location = new System.Drawing.Point(155, 21);
            this.textBoxCell6.Name = "textBoxCell6";
            this.textBoxCell6.Size = new System.Drawing.Size(100, 21);
            cellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off;
            cellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle21.SelectionForeColor = System.Drawing.Color.Black;
            cellStyle21.TextAlign = MultiRowContentAlignment.MiddleRight;
            this.textBoxCell6.Style = cellStyle21;
            this.textBoxCell6.TabIndex = 5;
            // 
            // textBoxCell7
            // 
            this.textBoxCell7.Location = new System.Drawing.Point(155, 42);
            this.textBoxCell7.Name = "textBoxCell7";
            this.textBoxCell7.Size = new System.Drawing.Size(100, 21);
            cellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle22.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell7.Style = cellStyle22;
            this.textBoxCell7.TabIndex = 6;
            // 
            // textBoxCell8
            // 
            this.textBoxCell8.Location = new System.Drawing.Point(155, 63);
            this.textBoxCell8.Name = "textBoxCell8";
            this.textBoxCell8.Size = new System.Drawing.Size(100, 21);
            cellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle23.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell8.Style = cellStyle23;
            this.textBoxCell8.TabIndex = 7;
            // 
            // textBoxCell9
            // 
            this.textBoxCell9.Location = new System.Drawing.Point(255, 21);
            this.textBoxCell9.Name = "textBoxCell9";
            this.textBoxCell9.Size = new System.Drawing.Size(100, 63);
            cellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle24.SelectionForeColor = System.Drawing.Color.Black;
            cellStyle24.TextAlign = MultiRowContentAlignment.MiddleRight;
            this.textBoxCell9.Style = cellStyle24;
            this.textBoxCell9.TabIndex = 9;
            // 
            // textBoxCell10
            // 
            this.textBoxCell10.Location = new System.Drawing.Point(355, 21);
            this.textBoxCell10.Name = "textBoxCell10";
            this.textBoxCell10.Size = new System.Drawing.Size(100, 63);
            cellStyle25.ImeMode = System.Windows.Forms.ImeMode.Off;
            cellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle25.SelectionForeColor = System.Drawing.Color.Black;
            cellStyle25.TextAlign = MultiRowContentAlignment.MiddleRight;
            this.textBoxCell10.Style = cellStyle25;
            this.textBoxCell10.TabIndex = 10;
            // 
            // textBoxCell11
            // 
            this.textBoxCell11.Location = new System.Drawing.Point(460, 0);
            this.textBoxCell11.Name = "textBoxCell11";
            this.textBoxCell11.Size = new System.Drawing.Size(100, 21);
            cellStyle26.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle26.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell11.Style = cellStyle26;
            this.textBoxCell11.TabIndex = 11;
            // 
            // textBoxCell12
            // 
            this.textBoxCell12.Location = new System.Drawing.Point(460, 21);
            this.textBoxCell12.Name = "textBoxCell12";
            this.textBoxCell12.Size = new System.Drawing.Size(100, 21);
            cellStyle27.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle27.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell12.Style = cellStyle27;
            this.textBoxCell12.TabIndex = 12;
            // 
            // textBoxCell13
            // 
            this.textBoxCell13.Location = new System.Drawing.Point(460, 42);
            this.textBoxCell13.Name = "textBoxCell13";
            this.textBoxCell13.Size = new System.Drawing.Size(100, 42);
            cellStyle28.SelectionBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(50)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            cellStyle28.SelectionForeColor = System.Drawing.Color.Black;
            this.textBoxCell13.Style = cellStyle28;
            this.textBoxCell13.TabIndex = 13;
            // 
            // MultiRow
            // 
            this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            this.columnHeaderSection1});
            // 
            // GradientAndPatternTemplate
            // 
            cellStyle29.BackColor = System.Drawing.SystemColors.Control;
            cellStyle29.Border = border16;
            cellStyle29.DisabledBackColor = System.Drawing.SystemColors.Control;
            cellStyle29.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            cellStyle29.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle29.ForeColor = System.Drawing.SystemColors.WindowText;
            cellStyle29.Format = "";
            cellStyle29.GradientDirection = GradientDirection.Center;
            cellStyle29.GradientStyle = GradientStyle.None;
            cellStyle29.ImageAlign = MultiRowContentAlignment.MiddleCenter;
            cellStyle29.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            cellStyle29.ImeSentenceMode = ImeSentenceMode.NoControl;
            cellStyle29.LineAdjustment = LineAdjustment.None;
            cellStyle29.Margin = new System.Windows.Forms.Padding(0);
            cellStyle29.Multiline = MultiRowTriState.True;
            cellStyle29.Padding = new System.Windows.Forms.Padding(0);
            cellStyle29.PatternColor = System.Drawing.SystemColors.WindowText;
            cellStyle29.PatternStyle = MultiRowHatchStyle.None;
            cellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            cellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            cellStyle29.TextAdjustment = TextAdjustment.None;
            cellStyle29.TextAlign = MultiRowContentAlignment.MiddleLeft;
            cellStyle29.TextAngle = 0F;
            cellStyle29.TextEffect = TextEffect.Flat;
            cellStyle29.TextImageRelation = MultiRowTextImageRelation.Overlay;
            cellStyle29.TextIndent = 0;
            cellStyle29.TextVertical = MultiRowTriState.False;
            cellStyle29.UseCompatibleTextRendering = MultiRowTriState.False;
            cellStyle29.WordWrap = MultiRowTriState.True;
            this.ColumnHeadersDefaultHeaderCellStyle = cellStyle29;
            cellStyle30.BackColor = System.Drawing.SystemColors.Control;
            cellStyle30.Border = border17;
            cellStyle30.DisabledBackColor = System.Drawing.SystemColors.Control;
            cellStyle30.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            cellStyle30.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle30.ForeColor = System.Drawing.SystemColors.WindowText;
            cellStyle30.Format = "";
            cellStyle30.GradientDirection = GradientDirection.Center;
            cellStyle30.GradientStyle = GradientStyle.None;
            cellStyle30.ImageAlign = MultiRowContentAlignment.MiddleCenter;
            cellStyle30.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            cellStyle30.ImeSentenceMode = ImeSentenceMode.NoControl;
            cellStyle30.LineAdjustment = LineAdjustment.None;
            cellStyle30.Margin = new System.Windows.Forms.Padding(0);
            cellStyle30.Multiline = MultiRowTriState.True;
            cellStyle30.Padding = new System.Windows.Forms.Padding(0);
            cellStyle30.PatternColor = System.Drawing.SystemColors.WindowText;
            cellStyle30.PatternStyle = MultiRowHatchStyle.None;
            cellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            cellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            cellStyle30.TextAdjustment = TextAdjustment.None;
            cellStyle30.TextAlign = MultiRowContentAlignment.MiddleLeft;
            cellStyle30.TextAngle = 0F;
            cellStyle30.TextEffect = TextEffect.Flat;
            cellStyle30.TextImageRelation = MultiRowTextImageRelation.Overlay;
            cellStyle30.TextIndent = 0;
            cellStyle30.TextVertical = MultiRowTriState.False;
            cellStyle30.UseCompatibleTextRendering = MultiRowTriState.False;
            cellStyle30.WordWrap = MultiRowTriState.True;
            this.RowsDefaultHeaderCellStyle = cellStyle30;
            this.Width = 560;
        }

        #endregion

        private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell3;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell4;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell5;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell6;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell7;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell8;
        private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell9;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell10;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell11;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell12;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell13;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell2;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell3;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell4;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell5;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell6;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell7;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell8;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell9;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell10;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell11;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell12;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell13;
    }
}
