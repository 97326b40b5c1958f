/*
 * Lays out a MultiRow grid template: a 20-pixel header section with a 50-wide corner cell and
 * thirteen lettered column headers A to M, and a 21-pixel row with a row header and thirteen text
 * box cells placed under them.
 */
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Behavior
{
	/// <summary>
	/// Template specialized in ShortcutKeys.
	/// <para>
	/// Can be used in Visual Studio .NET Designer.
	/// </para>
	/// </summary>
	[System.ComponentModel.ToolboxItem(true)]
	public sealed class ShortcutKeysTemplate : Template
	{
		/// <summary>
		/// Stays null in the shown code, so Dispose skips it until something assigns a container.
		/// </summary>
		private System.ComponentModel.IContainer components = null;
		private ColumnHeaderSection columnHeaderSection1;
		private ColumnHeaderCell columnHeaderCell1;
		private ColumnHeaderCell columnHeaderCell2;
		private ColumnHeaderCell columnHeaderCell3;
		private ColumnHeaderCell columnHeaderCell4;
		private ColumnHeaderCell columnHeaderCell5;
		private ColumnHeaderCell columnHeaderCell6;
		private ColumnHeaderCell columnHeaderCell7;
		private ColumnHeaderCell columnHeaderCell8;
		private CornerHeaderCell cornerHeaderCell1;
		private ColumnHeaderCell columnHeaderCell9;
		private ColumnHeaderCell columnHeaderCell10;
		private ColumnHeaderCell columnHeaderCell11;
		private ColumnHeaderCell columnHeaderCell12;
		private ColumnHeaderCell columnHeaderCell13;
		private TextBoxCell textBoxCell1;
		private TextBoxCell textBoxCell2;
		private TextBoxCell textBoxCell3;
		private TextBoxCell textBoxCell4;
		private TextBoxCell textBoxCell5;
		private TextBoxCell textBoxCell6;
		private TextBoxCell textBoxCell7;
		private TextBoxCell textBoxCell8;
		private RowHeaderCell rowHeaderCell1;
		private TextBoxCell textBoxCell9;
		private TextBoxCell textBoxCell10;
		private TextBoxCell textBoxCell11;
		private TextBoxCell textBoxCell12;
		private TextBoxCell textBoxCell13;


		/// <summary>
		/// Initializes a new instance of the ShortcutKeysTemplate class.
		/// </summary>
		public ShortcutKeysTemplate()
		{
			InitializeComponent();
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
		/// Each text box cell copies the x offset and width of the header above it; J is 90 wide at
		/// 950, so K starts at 1040 and M ends at 1340, the template Width.
		/// </summary>
		private void InitializeComponent()
		{
			columnHeaderSection1 = new ColumnHeaderSection();
			columnHeaderCell1 = new ColumnHeaderCell();
			columnHeaderCell2 = new ColumnHeaderCell();
			columnHeaderCell3 = new ColumnHeaderCell();
			columnHeaderCell4 = new ColumnHeaderCell();
			columnHeaderCell5 = new ColumnHeaderCell();
			columnHeaderCell6 = new ColumnHeaderCell();
			columnHeaderCell7 = new ColumnHeaderCell();
			columnHeaderCell8 = new ColumnHeaderCell();
			cornerHeaderCell1 = new CornerHeaderCell();
			columnHeaderCell9 = new ColumnHeaderCell();
			columnHeaderCell10 = new ColumnHeaderCell();
			columnHeaderCell11 = new ColumnHeaderCell();
			columnHeaderCell12 = new ColumnHeaderCell();
			columnHeaderCell13 = new ColumnHeaderCell();
			textBoxCell1 = new TextBoxCell();
			textBoxCell2 = new TextBoxCell();
			textBoxCell3 = new TextBoxCell();
			textBoxCell4 = new TextBoxCell();
			textBoxCell5 = new TextBoxCell();
			textBoxCell6 = new TextBoxCell();
			textBoxCell7 = new TextBoxCell();
			textBoxCell8 = new TextBoxCell();
			rowHeaderCell1 = new RowHeaderCell();
			textBoxCell9 = new TextBoxCell();
			textBoxCell10 = new TextBoxCell();
			textBoxCell11 = new TextBoxCell();
			textBoxCell12 = new TextBoxCell();
			textBoxCell13 = new TextBoxCell();
			((Section)Row).Cells.Add(rowHeaderCell1);
			((Section)Row).Cells.Add(textBoxCell1);
			((Section)Row).Cells.Add(textBoxCell2);
			((Section)Row).Cells.Add(textBoxCell3);
			((Section)Row).Cells.Add(textBoxCell4);
			((Section)Row).Cells.Add(textBoxCell5);
			((Section)Row).Cells.Add(textBoxCell6);
			((Section)Row).Cells.Add(textBoxCell7);
			((Section)Row).Cells.Add(textBoxCell8);
			((Section)Row).Cells.Add(textBoxCell9);
			((Section)Row).Cells.Add(textBoxCell10);
			((Section)Row).Cells.Add(textBoxCell11);
			((Section)Row).Cells.Add(textBoxCell12);
			((Section)Row).Cells.Add(textBoxCell13);
			Row.Height = 21;
			((Section)columnHeaderSection1).Cells.Add(cornerHeaderCell1);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell1);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell2);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell3);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell4);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell5);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell6);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell7);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell8);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell9);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell10);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell11);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell12);
			((Section)columnHeaderSection1).Cells.Add(columnHeaderCell13);
			((Section)columnHeaderSection1).Height = 20;
			columnHeaderSection1.Name = "columnHeaderSection1";
			columnHeaderCell1.FlatStyle = FlatStyle.Flat;
			columnHeaderCell1.GutterStyles = GutterStyles.None;
			columnHeaderCell1.Location = new System.Drawing.Point(50, 0);
			columnHeaderCell1.Name = "columnHeaderCell1";
			columnHeaderCell1.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell1.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell1.TabIndex = 1;
			columnHeaderCell1.UseVisualStyleBackColor = false;
			columnHeaderCell1.Value = "A";

			columnHeaderCell2.FlatStyle = FlatStyle.Flat;
			columnHeaderCell2.GutterStyles = GutterStyles.None;
			columnHeaderCell2.Location = new System.Drawing.Point(150, 0);
			columnHeaderCell2.Name = "columnHeaderCell2";
			columnHeaderCell2.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell2.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell2.TabIndex = 2;
			columnHeaderCell2.UseVisualStyleBackColor = false;
			columnHeaderCell2.Value = "B";

			columnHeaderCell3.FlatStyle = FlatStyle.Flat;
			columnHeaderCell3.GutterStyles = GutterStyles.None;
			columnHeaderCell3.Location = new System.Drawing.Point(250, 0);
			columnHeaderCell3.Name = "columnHeaderCell3";
			columnHeaderCell3.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell3.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell3.TabIndex = 3;
			columnHeaderCell3.UseVisualStyleBackColor = false;
			columnHeaderCell3.Value = "C";

			columnHeaderCell4.FlatStyle = FlatStyle.Flat;
			columnHeaderCell4.GutterStyles = GutterStyles.None;
			columnHeaderCell4.Location = new System.Drawing.Point(350, 0);
			columnHeaderCell4.Name = "columnHeaderCell4";
			columnHeaderCell4.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell4.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell4.TabIndex = 4;
			columnHeaderCell4.UseVisualStyleBackColor = false;
			columnHeaderCell4.Value = "D";

			columnHeaderCell5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan;
			columnHeaderCell5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			columnHeaderCell5.FlatStyle = FlatStyle.Flat;
			columnHeaderCell5.GutterStyles = GutterStyles.None;
			columnHeaderCell5.Location = new System.Drawing.Point(450, 0);
			columnHeaderCell5.Name = "columnHeaderCell5";
			columnHeaderCell5.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell5.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell5.TabIndex = 5;
			columnHeaderCell5.UseVisualStyleBackColor = false;
			columnHeaderCell5.Value = "E";

			columnHeaderCell6.FlatStyle = FlatStyle.Flat;
			columnHeaderCell6.GutterStyles = GutterStyles.None;
			columnHeaderCell6.Location = new System.Drawing.Point(550, 0);
			columnHeaderCell6.Name = "columnHeaderCell6";
			columnHeaderCell6.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell6.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell6.TabIndex = 6;
			columnHeaderCell6.UseVisualStyleBackColor = false;
			columnHeaderCell6.Value = "F";

			columnHeaderCell7.FlatStyle = FlatStyle.Flat;
			columnHeaderCell7.GutterStyles = GutterStyles.None;
			columnHeaderCell7.Location = new System.Drawing.Point(650, 0);
			columnHeaderCell7.Name = "columnHeaderCell7";
			columnHeaderCell7.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell7.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell7.TabIndex = 7;
			columnHeaderCell7.UseVisualStyleBackColor = false;
			columnHeaderCell7.Value = "G";

			columnHeaderCell8.FlatStyle = FlatStyle.Flat;
			columnHeaderCell8.GutterStyles = GutterStyles.None;
			columnHeaderCell8.Location = new System.Drawing.Point(750, 0);
			columnHeaderCell8.Name = "columnHeaderCell8";
			columnHeaderCell8.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell8.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell8.TabIndex = 8;
			columnHeaderCell8.UseVisualStyleBackColor = false;
			columnHeaderCell8.Value = "H";

			cornerHeaderCell1.FlatStyle = FlatStyle.Flat;
			cornerHeaderCell1.Location = new System.Drawing.Point(0, 0);
			cornerHeaderCell1.Name = "cornerHeaderCell1";
			cornerHeaderCell1.Size = new System.Drawing.Size(50, 20);
			cornerHeaderCell1.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			cornerHeaderCell1.TabIndex = 0;
			cornerHeaderCell1.UseVisualStyleBackColor = false;

			columnHeaderCell9.FlatStyle = FlatStyle.Flat;
			columnHeaderCell9.GutterStyles = GutterStyles.None;
			columnHeaderCell9.Location = new System.Drawing.Point(850, 0);
			columnHeaderCell9.Name = "columnHeaderCell9";
			columnHeaderCell9.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell9.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell9.TabIndex = 9;
			columnHeaderCell9.UseVisualStyleBackColor = false;
			columnHeaderCell9.Value = "I";

			columnHeaderCell10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan;
			columnHeaderCell10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			columnHeaderCell10.FlatStyle = FlatStyle.Flat;
			columnHeaderCell10.GutterStyles = GutterStyles.None;
			columnHeaderCell10.Location = new System.Drawing.Point(950, 0);
			columnHeaderCell10.Name = "columnHeaderCell10";
			columnHeaderCell10.Size = new System.Drawing.Size(90, 20);
			columnHeaderCell10.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell10.TabIndex = 10;
			columnHeaderCell10.UseVisualStyleBackColor = false;
			columnHeaderCell10.Value = "J";

			columnHeaderCell11.FlatStyle = FlatStyle.Flat;
			columnHeaderCell11.GutterStyles = GutterStyles.None;
			columnHeaderCell11.Location = new System.Drawing.Point(1040, 0);
			columnHeaderCell11.Name = "columnHeaderCell11";
			columnHeaderCell11.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell11.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell11.TabIndex = 11;
			columnHeaderCell11.UseVisualStyleBackColor = false;
			columnHeaderCell11.Value = "K";

			columnHeaderCell12.FlatStyle = FlatStyle.Flat;
			columnHeaderCell12.GutterStyles = GutterStyles.None;
			columnHeaderCell12.Location = new System.Drawing.Point(1140, 0);
			columnHeaderCell12.Name = "columnHeaderCell12";
			columnHeaderCell12.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell12.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell12.TabIndex = 12;
			columnHeaderCell12.UseVisualStyleBackColor = false;
			columnHeaderCell12.Value = "L";

			columnHeaderCell13.FlatStyle = FlatStyle.Flat;
			columnHeaderCell13.GutterStyles = GutterStyles.None;
			columnHeaderCell13.Location = new System.Drawing.Point(1240, 0);
			columnHeaderCell13.Name = "columnHeaderCell13";
			columnHeaderCell13.Size = new System.Drawing.Size(100, 20);
			columnHeaderCell13.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			columnHeaderCell13.TabIndex = 13;
			columnHeaderCell13.UseVisualStyleBackColor = false;
			columnHeaderCell13.Value = "M";

			textBoxCell1.Location = new System.Drawing.Point(50, 0);
			textBoxCell1.Name = "textBoxCell1";
			textBoxCell1.Size = new System.Drawing.Size(100, 21);
			textBoxCell1.TabIndex = 1;

			textBoxCell2.Location = new System.Drawing.Point(150, 0);
			textBoxCell2.Name = "textBoxCell2";
			textBoxCell2.Size = new System.Drawing.Size(100, 21);
			textBoxCell2.TabIndex = 2;

			textBoxCell3.Location = new System.Drawing.Point(250, 0);
			textBoxCell3.Name = "textBoxCell3";
			textBoxCell3.Size = new System.Drawing.Size(100, 21);
			textBoxCell3.TabIndex = 3;

			textBoxCell4.Location = new System.Drawing.Point(350, 0);
			textBoxCell4.Name = "textBoxCell4";
			textBoxCell4.Size = new System.Drawing.Size(100, 21);
			textBoxCell4.TabIndex = 4;

			textBoxCell5.Location = new System.Drawing.Point(450, 0);
			textBoxCell5.Name = "textBoxCell5";
			textBoxCell5.Size = new System.Drawing.Size(100, 21);
			textBoxCell5.TabIndex = 5;

			textBoxCell6.Location = new System.Drawing.Point(550, 0);
			textBoxCell6.Name = "textBoxCell6";
			textBoxCell6.Size = new System.Drawing.Size(100, 21);
			textBoxCell6.Style = new CellStyle() { ImeMode = ImeMode.Off };
			textBoxCell6.TabIndex = 6;

			textBoxCell7.Location = new System.Drawing.Point(650, 0);
			textBoxCell7.Name = "textBoxCell7";
			textBoxCell7.Size = new System.Drawing.Size(100, 21);
			textBoxCell7.TabIndex = 7;

			textBoxCell8.Location = new System.Drawing.Point(750, 0);
			textBoxCell8.Name = "textBoxCell8";
			textBoxCell8.Size = new System.Drawing.Size(100, 21);
			textBoxCell8.TabIndex = 8;

			rowHeaderCell1.FlatStyle = FlatStyle.Flat;
			rowHeaderCell1.Location = new System.Drawing.Point(0, 0);
			rowHeaderCell1.Name = "rowHeaderCell1";
			rowHeaderCell1.Size = new System.Drawing.Size(50, 21);
			rowHeaderCell1.Style = new CellStyle() { Border = new Border() { Outline = new Line(LineStyle.Thin, System.Drawing.Color.Silver) } };
			rowHeaderCell1.TabIndex = 0;
			rowHeaderCell1.UseVisualStyleBackColor = false;
			rowHeaderCell1.ValueFormat = "%1%";

			textBoxCell9.Location = new System.Drawing.Point(850, 0);
			textBoxCell9.Name = "textBoxCell9";
			textBoxCell9.Size = new System.Drawing.Size(100, 21);
			textBoxCell9.TabIndex = 9;

			textBoxCell10.Location = new System.Drawing.Point(950, 0);
			textBoxCell10.Name = "textBoxCell10";
			textBoxCell10.Size = new System.Drawing.Size(90, 21);
			textBoxCell10.Style = new CellStyle() { ImeMode = ImeMode.Off };
			textBoxCell10.TabIndex = 10;

			textBoxCell11.Location = new System.Drawing.Point(1040, 0);
			textBoxCell11.Name = "textBoxCell11";
			textBoxCell11.Size = new System.Drawing.Size(100, 21);
			textBoxCell11.TabIndex = 11;

			textBoxCell12.Location = new System.Drawing.Point(1140, 0);
			textBoxCell12.Name = "textBoxCell12";
			textBoxCell12.Size = new System.Drawing.Size(100, 21);
			textBoxCell12.TabIndex = 12;

			textBoxCell13.Location = new System.Drawing.Point(1240, 0);
			textBoxCell13.Name = "textBoxCell13";
			textBoxCell13.Size = new System.Drawing.Size(100, 21);
			textBoxCell13.TabIndex = 13;

			ColumnHeaders.AddRange(new ColumnHeaderSection[] {columnHeaderSection1});
			ColumnHeadersDefaultHeaderCellStyle = new HeaderCellStyle
			{
				BackColor = System.Drawing.SystemColors.Control,
				Border = new Border(),
				DisabledBackColor = System.Drawing.SystemColors.Control,
				DisabledForeColor = System.Drawing.SystemColors.GrayText,
				Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0x80))),
				ForeColor = System.Drawing.SystemColors.WindowText,
				Format = "",
				GradientDirection = GradientDirection.Center,
				GradientStyle = GradientStyle.None,
				ImageAlign = MultiRowContentAlignment.MiddleCenter,
				ImeMode = ImeMode.NoControl,
				ImeSentenceMode = ImeSentenceMode.Normal,
				LineAdjustment = LineAdjustment.None,
				Margin = new Padding(0),
				Multiline = MultiRowTriState.True,
				Padding = new Padding(0),
				PatternColor = System.Drawing.SystemColors.WindowText,
				PatternStyle = MultiRowHatchStyle.None,
				SelectionBackColor = System.Drawing.SystemColors.Highlight,
				SelectionForeColor = System.Drawing.SystemColors.HighlightText,
				TextAdjustment = TextAdjustment.None,
				TextAlign = MultiRowContentAlignment.MiddleLeft,
				TextAngle = 0F,
				TextEffect = TextEffect.Flat,
				TextImageRelation = MultiRowTextImageRelation.Overlay,
				TextIndent = 0,
				TextVertical = MultiRowTriState.False,
				UseCompatibleTextRendering = MultiRowTriState.False,
				WordWrap = MultiRowTriState.True,
			};
			RowsDefaultHeaderCellStyle = new HeaderCellStyle
			{
				BackColor = System.Drawing.SystemColors.Control,
				Border = new Border(),
				DisabledBackColor = System.Drawing.SystemColors.Control,
				DisabledForeColor = System.Drawing.SystemColors.GrayText,
				Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0x80))),
				ForeColor = System.Drawing.SystemColors.WindowText,
				Format = "",
				GradientDirection = GradientDirection.Center,
				GradientStyle = GradientStyle.None,
				ImageAlign = MultiRowContentAlignment.MiddleCenter,
				ImeMode = ImeMode.NoControl,
				ImeSentenceMode = ImeSentenceMode.Normal,
				LineAdjustment = LineAdjustment.None,
				Margin = new Padding(0),
				Multiline = MultiRowTriState.True,
				Padding = new Padding(0),
				PatternColor = System.Drawing.SystemColors.WindowText,
				PatternStyle = MultiRowHatchStyle.None,
				SelectionBackColor = System.Drawing.SystemColors.Highlight,
				SelectionForeColor = System.Drawing.SystemColors.HighlightText,
				TextAdjustment = TextAdjustment.None,
				TextAlign = MultiRowContentAlignment.MiddleLeft,
				TextAngle = 0F,
				TextEffect = TextEffect.Flat,
				TextImageRelation = MultiRowTextImageRelation.Overlay,
				TextIndent = 0,
				TextVertical = MultiRowTriState.False,
				UseCompatibleTextRendering = MultiRowTriState.False,
				WordWrap = MultiRowTriState.True,
			};
			Width = 1340;
		}
	}
}
