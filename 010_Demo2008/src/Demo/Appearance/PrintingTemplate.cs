/*
 * Defines a MultiRow template that lays out one employee record as two 21-pixel lines in a
 * 42-pixel row, under a two-line column header whose cells share the data cells' x positions and
 * widths. InitializeComponent creates every cell, binds each data cell to a record field through
 * DataField, and adds the sections to the template. The title section is added to ColumnHeaders
 * before the field header, so it sits above it. The title section and the footer holding the
 * print-date cell are hidden on screen but marked printable.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Drawing;
using System.Drawing.Design;
using System.Xml.Serialization;
using GrapeCity.Win.MultiRow;

namespace Demo.Appearance
{
	/// <summary>
	/// Lets the template appear as an item in the designer toolbox.
	/// </summary>
	[ToolboxItem(true)]
	public sealed class PrintingTemplate : Template
    {
        /// <summary>
        /// Disposed together with the template when it is not null.
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Field header section; its cells tile the template width, e.g. ExtNo starts at 708 and is
        /// 61 wide, ending at 769, which equals Width.
        /// </summary>
        private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell1;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell2;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell4;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell5;
        private GrapeCity.Win.MultiRow.NumericUpDownCell numericUpDownCell1;
        private GrapeCity.Win.MultiRow.DateTimePickerCell dateTimePickerCell1;
        private GrapeCity.Win.MultiRow.DateTimePickerCell dateTimePickerCell2;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell6;
        private GrapeCity.Win.MultiRow.NumericUpDownCell numericUpDownCell2;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell3;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell7;
        private GrapeCity.Win.MultiRow.TextBoxCell textBoxCell8;
        /// <summary>
        /// Spans the full 42-pixel row height, just right of the 50-pixel row header bound to
        /// EmployeeId.
        /// </summary>
        private GrapeCity.Win.MultiRow.ImageCell imageCell1;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell3;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell8;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell9;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell5;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell6;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell7;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell10;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell11;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell4;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell12;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell13;
        private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
        private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
        private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
        /// <summary>
        /// Title section holding the "Employees info" label.
        /// </summary>
        private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection2;
        private GrapeCity.Win.MultiRow.ColumnFooterSection columnFooterSection1;
        private GrapeCity.Win.MultiRow.LabelCell labelCell1;
        /// <summary>
        /// Its format string puts the date in month/day/year form.
        /// </summary>
        private GrapeCity.Win.MultiRow.PrintInfoCell printInfoCell1;

        /// <summary>
        /// All cell fields stay null until InitializeComponent has run.
        /// </summary>
        public PrintingTemplate()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // Managed resources are released only on an explicit Dispose, not from a finalizer.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            // Runs in both cases so the base Template's own cleanup always happens.
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            GrapeCity.Win.MultiRow.CellStyle cellStyle301 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border301 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle302 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border302 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle303 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border303 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle304 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border304 = new GrapeCity.Win.MultiRow.Border();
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
            this.columnHeaderCell9 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell10 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell11 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell12 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.columnHeaderCell13 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
            this.textBoxCell1 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell2 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell4 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell5 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.numericUpDownCell1 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
            this.dateTimePickerCell1 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.dateTimePickerCell2 = new GrapeCity.Win.MultiRow.DateTimePickerCell();
            this.textBoxCell6 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.numericUpDownCell2 = new GrapeCity.Win.MultiRow.NumericUpDownCell();
            this.textBoxCell3 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell7 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.textBoxCell8 = new GrapeCity.Win.MultiRow.TextBoxCell();
            this.imageCell1 = new GrapeCity.Win.MultiRow.ImageCell();
            this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
            this.columnHeaderSection2 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
            this.labelCell1 = new GrapeCity.Win.MultiRow.LabelCell();
            this.columnFooterSection1 = new GrapeCity.Win.MultiRow.ColumnFooterSection();
            this.printInfoCell1 = new GrapeCity.Win.MultiRow.PrintInfoCell();
            // 
            // Row
            // 
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.rowHeaderCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.imageCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.textBoxCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.textBoxCell2);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.textBoxCell3);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.numericUpDownCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.dateTimePickerCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.dateTimePickerCell2);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.textBoxCell4);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.textBoxCell5);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.textBoxCell6);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.numericUpDownCell2);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.textBoxCell7);
            ((GrapeCity.Win.MultiRow.Section)(this.Row)).Cells.Add(this.textBoxCell8);
            this.Row.Height = 42;
            // 
            // columnHeaderSection1
            // 
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).BackColor = System.Drawing.Color.White;
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.cornerHeaderCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell2);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell3);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell4);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell5);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell6);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell7);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell8);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell9);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell10);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell11);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell12);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Cells.Add(this.columnHeaderCell13);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection1)).Height = 50;
            this.columnHeaderSection1.Name = "columnHeaderSection1";
            // 
            // cornerHeaderCell1
            // 
            this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.cornerHeaderCell1.Name = "cornerHeaderCell1";
            this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 50);
            this.cornerHeaderCell1.TabIndex = 0;
            // 
            // columnHeaderCell1
            // 
            this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
            this.columnHeaderCell1.Name = "columnHeaderCell1";
            this.columnHeaderCell1.Size = new System.Drawing.Size(62, 50);
            this.columnHeaderCell1.TabIndex = 1;
            this.columnHeaderCell1.Value = "Photo";
            // 
            // columnHeaderCell2
            // 
            this.columnHeaderCell2.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None;
            this.columnHeaderCell2.Location = new System.Drawing.Point(112, 0);
            this.columnHeaderCell2.Name = "columnHeaderCell2";
            this.columnHeaderCell2.Size = new System.Drawing.Size(125, 25);
            this.columnHeaderCell2.TabIndex = 2;
            this.columnHeaderCell2.Value = "UserName";
            // 
            // columnHeaderCell3
            // 
            this.columnHeaderCell3.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None;
            this.columnHeaderCell3.Location = new System.Drawing.Point(237, 0);
            this.columnHeaderCell3.Name = "columnHeaderCell3";
            this.columnHeaderCell3.Size = new System.Drawing.Size(161, 25);
            this.columnHeaderCell3.TabIndex = 3;
            this.columnHeaderCell3.Value = "Initials";
            // 
            // columnHeaderCell4
            // 
            this.columnHeaderCell4.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None;
            this.columnHeaderCell4.Location = new System.Drawing.Point(398, 0);
            this.columnHeaderCell4.Name = "columnHeaderCell4";
            this.columnHeaderCell4.Size = new System.Drawing.Size(185, 25);
            this.columnHeaderCell4.TabIndex = 4;
            this.columnHeaderCell4.Value = "Address1";
            // 
            // columnHeaderCell5
            // 
            this.columnHeaderCell5.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None;
            this.columnHeaderCell5.Location = new System.Drawing.Point(583, 0);
            this.columnHeaderCell5.Name = "columnHeaderCell5";
            this.columnHeaderCell5.Size = new System.Drawing.Size(80, 25);
            this.columnHeaderCell5.TabIndex = 5;
            this.columnHeaderCell5.Value = "Department";
            // 
            // columnHeaderCell6
            // 
            this.columnHeaderCell6.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None;
            this.columnHeaderCell6.Location = new System.Drawing.Point(663, 0);
            this.columnHeaderCell6.Name = "columnHeaderCell6";
            this.columnHeaderCell6.Size = new System.Drawing.Size(106, 25);
            this.columnHeaderCell6.TabIndex = 6;
            this.columnHeaderCell6.Value = "EmployedDate";
            // 
            // columnHeaderCell7
            // 
            this.columnHeaderCell7.Location = new System.Drawing.Point(112, 25);
            this.columnHeaderCell7.Name = "columnHeaderCell7";
            this.columnHeaderCell7.Size = new System.Drawing.Size(125, 25);
            this.columnHeaderCell7.TabIndex = 7;
            this.columnHeaderCell7.Value = "Birthday";
            // 
            // columnHeaderCell8
            // 
            this.columnHeaderCell8.Location = new System.Drawing.Point(237, 25);
            this.columnHeaderCell8.Name = "columnHeaderCell8";
            this.columnHeaderCell8.Size = new System.Drawing.Size(61, 25);
            this.columnHeaderCell8.TabIndex = 8;
            this.columnHeaderCell8.Value = "Gender";
            // 
            // columnHeaderCell9
            // 
            this.columnHeaderCell9.Location = new System.Drawing.Point(298, 25);
            this.columnHeaderCell9.Name = "columnHeaderCell9";
            this.columnHeaderCell9.Size = new System.Drawing.Size(100, 25);
            this.columnHeaderCell9.TabIndex = 9;
            this.columnHeaderCell9.Value = "Company";
            // 
            // columnHeaderCell10
            // 
            this.columnHeaderCell10.Location = new System.Drawing.Point(398, 25);
            this.columnHeaderCell10.Name = "columnHeaderCell10";
            this.columnHeaderCell10.Size = new System.Drawing.Size(112, 25);
            this.columnHeaderCell10.TabIndex = 10;
            this.columnHeaderCell10.Value = "ZipCode";
            // 
            // columnHeaderCell11
            // 
            this.columnHeaderCell11.Location = new System.Drawing.Point(510, 25);
            this.columnHeaderCell11.Name = "columnHeaderCell11";
            this.columnHeaderCell11.Size = new System.Drawing.Size(73, 25);
            this.columnHeaderCell11.TabIndex = 11;
            this.columnHeaderCell11.Value = "RegionCode";
            // 
            // columnHeaderCell12
            // 
            this.columnHeaderCell12.Location = new System.Drawing.Point(583, 25);
            this.columnHeaderCell12.Name = "columnHeaderCell12";
            this.columnHeaderCell12.Size = new System.Drawing.Size(125, 25);
            this.columnHeaderCell12.TabIndex = 12;
            this.columnHeaderCell12.Value = "PhoneNo";
            // 
            // columnHeaderCell13
            // 
            this.columnHeaderCell13.Location = new System.Drawing.Point(708, 25);
            this.columnHeaderCell13.Name = "columnHeaderCell13";
            this.columnHeaderCell13.Size = new System.Drawing.Size(61, 25);
            this.columnHeaderCell13.TabIndex = 13;
            this.columnHeaderCell13.Value = "ExtNo";
            // 
            // textBoxCell1
            // 
            this.textBoxCell1.DataField = "UserName";
            this.textBoxCell1.Location = new System.Drawing.Point(112, 0);
            this.textBoxCell1.Name = "textBoxCell1";
            this.textBoxCell1.Size = new System.Drawing.Size(125, 21);
            this.textBoxCell1.TabIndex = 2;
            // 
            // textBoxCell2
            // 
            this.textBoxCell2.DataField = "Initials";
            this.textBoxCell2.Location = new System.Drawing.Point(237, 0);
            this.textBoxCell2.Name = "textBoxCell2";
            this.textBoxCell2.Size = new System.Drawing.Size(161, 21);
            this.textBoxCell2.TabIndex = 3;
            // 
            // textBoxCell4
            // 
            this.textBoxCell4.DataField = "Gender";
            this.textBoxCell4.Location = new System.Drawing.Point(237, 21);
            this.textBoxCell4.Name = "textBoxCell4";
            this.textBoxCell4.Size = new System.Drawing.Size(61, 21);
            this.textBoxCell4.TabIndex = 8;
            // 
            // textBoxCell5
            // 
            this.textBoxCell5.DataField = "Company";
            this.textBoxCell5.Location = new System.Drawing.Point(298, 21);
            this.textBoxCell5.Name = "textBoxCell5";
            this.textBoxCell5.Size = new System.Drawing.Size(100, 21);
            this.textBoxCell5.TabIndex = 9;
            // 
            // numericUpDownCell1
            // 
            this.numericUpDownCell1.DataField = "Department";
            this.numericUpDownCell1.Location = new System.Drawing.Point(583, 0);
            this.numericUpDownCell1.Name = "numericUpDownCell1";
            this.numericUpDownCell1.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell;
            this.numericUpDownCell1.TabIndex = 5;
            // 
            // dateTimePickerCell1
            // 
            this.dateTimePickerCell1.DataField = "EmployedDate";
            this.dateTimePickerCell1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dateTimePickerCell1.Location = new System.Drawing.Point(663, 0);
            this.dateTimePickerCell1.Name = "dateTimePickerCell1";
            this.dateTimePickerCell1.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell;
            this.dateTimePickerCell1.Size = new System.Drawing.Size(106, 21);
            this.dateTimePickerCell1.TabIndex = 6;
            // 
            // dateTimePickerCell2
            // 
            this.dateTimePickerCell2.DataField = "Birthday";
            this.dateTimePickerCell2.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dateTimePickerCell2.Location = new System.Drawing.Point(112, 21);
            this.dateTimePickerCell2.Name = "dateTimePickerCell2";
            this.dateTimePickerCell2.ShowDropDownButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell;
            this.dateTimePickerCell2.Size = new System.Drawing.Size(125, 21);
            this.dateTimePickerCell2.TabIndex = 7;
            // 
            // textBoxCell6
            // 
            this.textBoxCell6.DataField = "ZipCode";
            this.textBoxCell6.Location = new System.Drawing.Point(398, 21);
            this.textBoxCell6.Name = "textBoxCell6";
            this.textBoxCell6.Size = new System.Drawing.Size(112, 21);
            this.textBoxCell6.TabIndex = 10;
            // 
            // numericUpDownCell2
            // 
            this.numericUpDownCell2.DataField = "RegionCode";
            this.numericUpDownCell2.Location = new System.Drawing.Point(510, 21);
            this.numericUpDownCell2.Name = "numericUpDownCell2";
            this.numericUpDownCell2.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell;
            this.numericUpDownCell2.Size = new System.Drawing.Size(73, 21);
            this.numericUpDownCell2.TabIndex = 11;
            // 
            // textBoxCell3
            // 
            this.textBoxCell3.DataField = "Address1";
            this.textBoxCell3.Location = new System.Drawing.Point(398, 0);
            this.textBoxCell3.Name = "textBoxCell3";
            this.textBoxCell3.Size = new System.Drawing.Size(185, 21);
            this.textBoxCell3.TabIndex = 4;
            // 
            // textBoxCell7
            // 
            this.textBoxCell7.DataField = "PhoneNo";
            this.textBoxCell7.Location = new System.Drawing.Point(583, 21);
            this.textBoxCell7.Name = "textBoxCell7";
            this.textBoxCell7.Size = new System.Drawing.Size(125, 21);
            this.textBoxCell7.TabIndex = 12;
            // 
            // textBoxCell8
            // 
            this.textBoxCell8.DataField = "ExtNo";
            this.textBoxCell8.Location = new System.Drawing.Point(708, 21);
            this.textBoxCell8.Name = "textBoxCell8";
            this.textBoxCell8.Size = new System.Drawing.Size(61, 21);
            this.textBoxCell8.TabIndex = 13;
            // 
            // imageCell1
            // 
            this.imageCell1.DataField = "Photo";
            this.imageCell1.Location = new System.Drawing.Point(50, 0);
            this.imageCell1.Name = "imageCell1";
            this.imageCell1.Size = new System.Drawing.Size(62, 42);
            this.imageCell1.TabIndex = 1;
            // 
            // rowHeaderCell1
            // 
            this.rowHeaderCell1.DataField = "EmployeeId";
            this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
            this.rowHeaderCell1.Name = "rowHeaderCell1";
            this.rowHeaderCell1.Size = new System.Drawing.Size(50, 42);
            this.rowHeaderCell1.TabIndex = 0;
            // 
            // columnHeaderSection2
            // 
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection2)).Cells.Add(this.labelCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.columnHeaderSection2)).Height = 40;
            this.columnHeaderSection2.Name = "columnHeaderSection2";
            this.columnHeaderSection2.Printable = true;
            this.columnHeaderSection2.Visible = false;
            // 
            // labelCell1
            // 
            this.labelCell1.Location = new System.Drawing.Point(0, 0);
            this.labelCell1.Name = "labelCell1";
            this.labelCell1.Size = new System.Drawing.Size(742, 40);
            border301.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.SlantedDashDot, System.Drawing.Color.Blue);
            cellStyle301.Border = border301;
            cellStyle301.Font = new System.Drawing.Font("Microsoft Sans Serif", 18F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle301.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell1.Style = cellStyle301;
            this.labelCell1.TabIndex = 0;
            this.labelCell1.Value = "Employees info";
            // 
            // columnFooterSection1
            // 
            ((GrapeCity.Win.MultiRow.Section)(this.columnFooterSection1)).Cells.Add(this.printInfoCell1);
            ((GrapeCity.Win.MultiRow.Section)(this.columnFooterSection1)).Height = 31;
            this.columnFooterSection1.Name = "columnFooterSection1";
            this.columnFooterSection1.Printable = true;
            this.columnFooterSection1.Visible = false;
            // 
            // printInfoCell1
            // 
            this.printInfoCell1.FormatString = " {DateTime:MM/dd/yyyy}";
            this.printInfoCell1.Location = new System.Drawing.Point(0, 0);
            this.printInfoCell1.Name = "printInfoCell1";
            this.printInfoCell1.Size = new System.Drawing.Size(769, 31);
            cellStyle302.Border = border302;
            cellStyle302.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            cellStyle302.ImeMode = System.Windows.Forms.ImeMode.Off;
            cellStyle302.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.printInfoCell1.Style = cellStyle302;
            this.printInfoCell1.TabIndex = 0;
            // 
            // PrintingTemplate
            // 
            this.ColumnFooters.AddRange(new GrapeCity.Win.MultiRow.ColumnFooterSection[] {
            this.columnFooterSection1});
            this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
            this.columnHeaderSection2,
            this.columnHeaderSection1});
            cellStyle303.BackColor = System.Drawing.SystemColors.Control;
            cellStyle303.Border = border303;
            cellStyle303.DisabledBackColor = System.Drawing.SystemColors.Control;
            cellStyle303.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            cellStyle303.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle303.ForeColor = System.Drawing.SystemColors.WindowText;
            cellStyle303.Format = "";
            cellStyle303.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center;
            cellStyle303.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None;
            cellStyle303.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            cellStyle303.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            cellStyle303.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal;
            cellStyle303.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None;
            cellStyle303.Margin = new System.Windows.Forms.Padding(0);
            cellStyle303.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle303.Padding = new System.Windows.Forms.Padding(0);
            cellStyle303.PatternColor = System.Drawing.SystemColors.WindowText;
            cellStyle303.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None;
            cellStyle303.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            cellStyle303.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            cellStyle303.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None;
            cellStyle303.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            cellStyle303.TextAngle = 0F;
            cellStyle303.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat;
            cellStyle303.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
            cellStyle303.TextIndent = 0;
            cellStyle303.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle303.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle303.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.ColumnHeadersDefaultHeaderCellStyle = cellStyle303;
            cellStyle304.BackColor = System.Drawing.SystemColors.Control;
            cellStyle304.Border = border304;
            cellStyle304.DisabledBackColor = System.Drawing.SystemColors.Control;
            cellStyle304.DisabledForeColor = System.Drawing.SystemColors.GrayText;
            cellStyle304.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            cellStyle304.ForeColor = System.Drawing.SystemColors.WindowText;
            cellStyle304.Format = "";
            cellStyle304.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center;
            cellStyle304.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.None;
            cellStyle304.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            cellStyle304.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            cellStyle304.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Normal;
            cellStyle304.LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.None;
            cellStyle304.Margin = new System.Windows.Forms.Padding(0);
            cellStyle304.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle304.Padding = new System.Windows.Forms.Padding(0);
            cellStyle304.PatternColor = System.Drawing.SystemColors.WindowText;
            cellStyle304.PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.None;
            cellStyle304.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            cellStyle304.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            cellStyle304.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.None;
            cellStyle304.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            cellStyle304.TextAngle = 0F;
            cellStyle304.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat;
            cellStyle304.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay;
            cellStyle304.TextIndent = 0;
            cellStyle304.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle304.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False;
            cellStyle304.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.RowsDefaultHeaderCellStyle = cellStyle304;
            this.Width = 769;

        }
        #endregion
	}
}
