/*
 * Builds the same 350-wide, three-column MultiRow layout as the unbound template. Here the
 * text-box cells are named _firstName, _lastName and _phone, and the header captions read
 * UserName, Initials and PhoneNo. The template sets no cell values itself.
 */
using System.ComponentModel;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Data
{
	/// <summary>
	/// Data template for use in virtual mode.
	/// </summary>
	[ToolboxItem(true)]
	public sealed class VirtualModeTemplate : Template
	{
		/// <summary>
		/// Default constructor.
		/// </summary>
		public VirtualModeTemplate()
		{
			InitializeComponent();
		} // VirtualModeTemplate


		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			// The container is disposed only on an explicit dispose; the base call always follows.
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		} // Dispose(bool)

		#region Visual Components

		/// <summary>
		/// Header captions are paired with data cells by equal location and width, so moving one
		/// column means moving both.
		/// </summary>
		private void InitializeComponent()
		{
			this.columnHeaderSection1 = new GrapeCity.Win.MultiRow.ColumnHeaderSection();
			this.cornerHeaderCell1 = new GrapeCity.Win.MultiRow.CornerHeaderCell();
			this.columnHeaderCell1 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			this.columnHeaderCell2 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			this.columnHeaderCell3 = new GrapeCity.Win.MultiRow.ColumnHeaderCell();
			this.rowHeaderCell1 = new GrapeCity.Win.MultiRow.RowHeaderCell();
			this._firstName = new GrapeCity.Win.MultiRow.TextBoxCell();
			this._lastName = new GrapeCity.Win.MultiRow.TextBoxCell();
			this._phone = new GrapeCity.Win.MultiRow.TextBoxCell();
			this.Row.Cells.Add(this.rowHeaderCell1);
			this.Row.Cells.Add(this._firstName);
			this.Row.Cells.Add(this._lastName);
			this.Row.Cells.Add(this._phone);
			this.Row.Height = 21;
			this.columnHeaderSection1.Cells.Add(this.cornerHeaderCell1);
			this.columnHeaderSection1.Cells.Add(this.columnHeaderCell1);
			this.columnHeaderSection1.Cells.Add(this.columnHeaderCell2);
			this.columnHeaderSection1.Cells.Add(this.columnHeaderCell3);
			this.columnHeaderSection1.Height = 25;
			this.columnHeaderSection1.Name = "columnHeaderSection1";
			this.cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
			this.cornerHeaderCell1.Name = "cornerHeaderCell1";
			this.cornerHeaderCell1.Size = new System.Drawing.Size(50, 25);
			this.cornerHeaderCell1.TabIndex = 0;
			this.columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
			this.columnHeaderCell1.Name = "columnHeaderCell1";
			this.columnHeaderCell1.Size = new System.Drawing.Size(100, 25);
			this.columnHeaderCell1.Style = new GrapeCity.Win.MultiRow.CellStyle {
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
			this.columnHeaderCell1.TabIndex = 1;
			this.columnHeaderCell1.Value = "UserName";
			this.columnHeaderCell2.Location = new System.Drawing.Point(150, 0);
			this.columnHeaderCell2.Name = "columnHeaderCell2";
			this.columnHeaderCell2.Size = new System.Drawing.Size(100, 25);
			this.columnHeaderCell2.Style = new GrapeCity.Win.MultiRow.CellStyle {
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
			this.columnHeaderCell2.TabIndex = 2;
			this.columnHeaderCell2.Value = "Initials";
			this.columnHeaderCell3.Location = new System.Drawing.Point(250, 0);
			this.columnHeaderCell3.Name = "columnHeaderCell3";
			this.columnHeaderCell3.Size = new System.Drawing.Size(100, 25);
			this.columnHeaderCell3.Style = new GrapeCity.Win.MultiRow.CellStyle {
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
			this.columnHeaderCell3.TabIndex = 3;
			this.columnHeaderCell3.Value = "PhoneNo";
			this.rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
			this.rowHeaderCell1.Name = "rowHeaderCell1";
			this.rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
			this.rowHeaderCell1.TabIndex = 0;
			this.rowHeaderCell1.ValueFormat = "%1%";
			this._firstName.Location = new System.Drawing.Point(50, 0);
			this._firstName.Name = "_firstName";
			this._firstName.Size = new System.Drawing.Size(100, 21);
			this._firstName.Style = new GrapeCity.Win.MultiRow.CellStyle {
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
			this._firstName.TabIndex = 1;
			this._lastName.Location = new System.Drawing.Point(150, 0);
			this._lastName.Name = "_lastName";
			this._lastName.Size = new System.Drawing.Size(100, 21);
			this._lastName.Style = new GrapeCity.Win.MultiRow.CellStyle {
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
			this._lastName.TabIndex = 2;
			this._phone.Location = new System.Drawing.Point(250, 0);
			this._phone.Name = "_phone";
			this._phone.Size = new System.Drawing.Size(100, 21);
			this._phone.Style = new GrapeCity.Win.MultiRow.CellStyle {
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
			this._phone.TabIndex = 3;
			this.ColumnHeaders.AddRange(new GrapeCity.Win.MultiRow.ColumnHeaderSection[] {
				columnHeaderSection1});
			this.ColumnHeadersDefaultHeaderCellStyle = new GrapeCity.Win.MultiRow.CellStyle {
				BackColor = System.Drawing.SystemColors.Control,
				Border = new GrapeCity.Win.MultiRow.Border(),
				DisabledBackColor = System.Drawing.SystemColors.Control,
				DisabledForeColor = System.Drawing.SystemColors.GrayText,
				Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))),
				ForeColor = System.Drawing.SystemColors.WindowText,
				Format = "",
				GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal,
				GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid,
				ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter,
				ImeMode = System.Windows.Forms.ImeMode.NoControl,
				ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Off,
				LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Top,
				Margin = new System.Windows.Forms.Padding(0),
				Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.False,
				Padding = new System.Windows.Forms.Padding(0),
				PatternColor = System.Drawing.SystemColors.WindowText,
				PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotSet,
				SelectionBackColor = System.Drawing.SystemColors.Highlight,
				SelectionForeColor = System.Drawing.SystemColors.HighlightText,
				TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Float,
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft,
				TextAngle = 0F,
				TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal,
				TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ContentOnly,
				TextIndent = 0,
				TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet,
				UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet,
				WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False};
			this.RowsDefaultHeaderCellStyle = new GrapeCity.Win.MultiRow.CellStyle {
				BackColor = System.Drawing.SystemColors.Control,
				Border = new GrapeCity.Win.MultiRow.Border(),
				DisabledBackColor = System.Drawing.SystemColors.Control,
				DisabledForeColor = System.Drawing.SystemColors.GrayText,
				Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128))),
				ForeColor = System.Drawing.SystemColors.WindowText,
				Format = "",
				GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Horizontal,
				GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Solid,
				ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter,
				ImeMode = System.Windows.Forms.ImeMode.NoControl,
				ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Off,
				LineAdjustment = GrapeCity.Win.MultiRow.LineAdjustment.Top,
				Margin = new System.Windows.Forms.Padding(0),
				Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.False,
				Padding = new System.Windows.Forms.Padding(0),
				PatternColor = System.Drawing.SystemColors.WindowText,
				PatternStyle = GrapeCity.Win.MultiRow.MultiRowHatchStyle.NotSet,
				SelectionBackColor = System.Drawing.SystemColors.Highlight,
				SelectionForeColor = System.Drawing.SystemColors.HighlightText,
				TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.Float,
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft,
				TextAngle = 0F,
				TextEffect = GrapeCity.Win.MultiRow.TextEffect.Normal,
				TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ContentOnly,
				TextIndent = 0,
				TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet,
				UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.NotSet,
				WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False};
			this.Width = 350;
		} // InitializeComponent()

		private GrapeCity.Win.MultiRow.ColumnHeaderSection columnHeaderSection1;
		private GrapeCity.Win.MultiRow.RowHeaderCell rowHeaderCell1;
		private GrapeCity.Win.MultiRow.TextBoxCell _firstName;
		private GrapeCity.Win.MultiRow.TextBoxCell _lastName;
		private GrapeCity.Win.MultiRow.TextBoxCell _phone;
		private GrapeCity.Win.MultiRow.CornerHeaderCell cornerHeaderCell1;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell1;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell2;
		private GrapeCity.Win.MultiRow.ColumnHeaderCell columnHeaderCell3;
		private System.ComponentModel.IContainer components = null;

		#endregion
	
	} // class VirtualModeTemplate

} // namespace Demo.Data
