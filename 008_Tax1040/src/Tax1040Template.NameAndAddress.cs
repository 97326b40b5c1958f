/*
 * Lays out and styles each header cell of the return grid.
 */
using System;
using GrapeCity.Win.MultiRow;

namespace Tax1040
{
    [System.ComponentModel.ToolboxItem(true)]
    public sealed partial class Tax1040Template : GrapeCity.Win.MultiRow.Template
    {
        /// <summary>
        /// Images load from resources keyed by cell name.
        /// </summary>
        private void InitializeComponentPart4()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Tax1040Template));
            // ラベル;
			this.labelCell18.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.labelCell18.TabIndex = 18;
			// テキスト;
			this.textBoxCell4.Location = new System.Drawing.Point(129, 122);
			this.textBoxCell4.Name = "textBoxCell4";
			this.textBoxCell4.Size = new System.Drawing.Size(486, 20);
			this.textBoxCell4.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.RoundedBorder()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell4.TabIndex = 20;
			// ラベル;
			this.labelCell20.Location = new System.Drawing.Point(0, 142);
			this.labelCell20.Name = "labelCell20";
			this.labelCell20.ReadOnly = false;
			this.labelCell20.Selectable = false;
			this.labelCell20.Size = new System.Drawing.Size(95, 21);
			this.labelCell20.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.labelCell20.TabIndex = 21;
			// ラベル;
			this.labelCell21.Location = new System.Drawing.Point(129, 142);
			this.labelCell21.Name = "labelCell21";
			this.labelCell21.ReadOnly = false;
			this.labelCell21.Selectable = false;
			this.labelCell21.Size = new System.Drawing.Size(586, 21);
			this.labelCell21.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.RoundedBorder()
				{
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
			};
			this.labelCell21.TabIndex = 23;
			this.labelCell21.Value = "City, town or post office, state, and ZIP code, If you have a foreign address, s" +
				"ee instructions";
			// ラベル;
			this.labelCell22.Location = new System.Drawing.Point(0, 163);
			this.labelCell22.Name = "labelCell22";
			this.labelCell22.ReadOnly = false;
			this.labelCell22.Selectable = false;
			this.labelCell22.Size = new System.Drawing.Size(95, 20);
			this.labelCell22.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
				Font = new System.Drawing.Font("Microsoft Sans Serif", 9F),
			};
			this.labelCell22.TabIndex = 24;
			this.labelCell22.Value = "Presidential";
			// テキスト;
			this.textBoxCell7.Location = new System.Drawing.Point(129, 163);
			this.textBoxCell7.Name = "textBoxCell7";
			this.textBoxCell7.Size = new System.Drawing.Size(586, 20);
			this.textBoxCell7.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.RoundedBorder()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
									BottomRightCornerLine = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
									BottomRightCornerRadius = 0.5F,
									Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell7.TabIndex = 26;
			// ラベル;
			this.labelCell25.Location = new System.Drawing.Point(0, 183);
			this.labelCell25.Name = "labelCell25";
			this.labelCell25.ReadOnly = false;
			this.labelCell25.Selectable = false;
			this.labelCell25.Size = new System.Drawing.Size(113, 19);
			this.labelCell25.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
				},
				Font = new System.Drawing.Font("Microsoft Sans Serif", 9F),
			};
			this.labelCell25.TabIndex = 27;
			this.labelCell25.Value = "Election Campaign";
			// ラベル;
			this.labelCell27.Location = new System.Drawing.Point(129, 183);
			this.labelCell27.Name = "labelCell27";
			this.labelCell27.ReadOnly = false;
			this.labelCell27.Selectable = false;
			this.labelCell27.Size = new System.Drawing.Size(586, 19);
			this.labelCell27.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
				},
				Font = new System.Drawing.Font("Microsoft Sans Serif", 9F),
			};
			this.labelCell27.TabIndex = 29;
			this.labelCell27.Value = "Check here if you, or your spouse if filing jointly, want $3 to go to this fund " +
				".  .  .  .";
			// テキスト;
			this.textBoxCell5.Location = new System.Drawing.Point(426, 0);
			this.textBoxCell5.Name = "textBoxCell5";
			this.textBoxCell5.Size = new System.Drawing.Size(63, 20);
			this.textBoxCell5.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.RoundedBorder()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell5.TabIndex = 30;
			// ラベル;
			this.labelCell29.Location = new System.Drawing.Point(426, 20);
			this.labelCell29.Name = "labelCell29";
			this.labelCell29.ReadOnly = false;
			this.labelCell29.Selectable = false;
			this.labelCell29.Size = new System.Drawing.Size(289, 20);
			this.labelCell29.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.RoundedBorder()
				{
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
			};
			this.labelCell29.TabIndex = 31;
			this.labelCell29.Value = "Last name";
			// テキスト;
			this.textBoxCell454.Location = new System.Drawing.Point(426, 40);
			this.textBoxCell454.Name = "textBoxCell454";
			this.textBoxCell454.Size = new System.Drawing.Size(289, 21);
			this.textBoxCell454.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
			this.textBoxCell454.TabIndex = 32;
			// ラベル;
			this.labelCell31.Location = new System.Drawing.Point(426, 61);
			this.labelCell31.Name = "labelCell31";
			this.labelCell31.ReadOnly = false;
			this.labelCell31.Selectable = false;
			this.labelCell31.Size = new System.Drawing.Size(289, 20);
			this.labelCell31.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.RoundedBorder()
				{
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
			};
			this.labelCell31.TabIndex = 33;
			this.labelCell31.Value = "Last name";
			// テキスト;
			this.textBoxCell464.Location = new System.Drawing.Point(426, 81);
			this.textBoxCell464.Name = "textBoxCell464";
			this.textBoxCell464.Size = new System.Drawing.Size(289, 20);
			this.textBoxCell464.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
			this.textBoxCell464.TabIndex = 34;
			// テキスト;
			this.textBoxCell6.Location = new System.Drawing.Point(567, 0);
			this.textBoxCell6.Name = "textBoxCell6";
			this.textBoxCell6.Size = new System.Drawing.Size(48, 20);
			this.textBoxCell6.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.RoundedBorder()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell6.TabIndex = 40;
			// テキスト;
			this.textBoxCell3.Location = new System.Drawing.Point(489, 0);
			this.textBoxCell3.Name = "textBoxCell3";
			this.textBoxCell3.Selectable = false;
			this.textBoxCell3.Size = new System.Drawing.Size(78, 20);
			this.textBoxCell3.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.RoundedBorder()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
			};
			this.textBoxCell3.TabIndex = 50;
			this.textBoxCell3.Value = ",2010,ending";
			// テキスト;
			this.textBoxCell8.Location = new System.Drawing.Point(652, 0);
			this.textBoxCell8.Name = "textBoxCell8";
			this.textBoxCell8.Size = new System.Drawing.Size(63, 20);
			this.textBoxCell8.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.RoundedBorder()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
									Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
									TopRightCornerLine = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
									TopRightCornerRadius = 0.5F,
								},
							},
			});
			this.textBoxCell8.TabIndex = 60;
			// ラベル;
			this.labelCell66.Location = new System.Drawing.Point(738, 20);
			this.labelCell66.Name = "labelCell66";
			this.labelCell66.ReadOnly = false;
			this.labelCell66.Selectable = false;
			this.labelCell66.Size = new System.Drawing.Size(195, 20);
			this.labelCell66.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.labelCell66.TabIndex = 71;
			this.labelCell66.Value = "Your social security number";
			// テキスト;
			this.textBoxCell10.Location = new System.Drawing.Point(738, 40);
			this.textBoxCell10.Name = "textBoxCell10";
			this.textBoxCell10.Size = new System.Drawing.Size(77, 21);
			this.textBoxCell10.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDot, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell10.TabIndex = 72;
			// ラベル;
			this.labelCell68.Location = new System.Drawing.Point(738, 61);
			this.labelCell68.Name = "labelCell68";
			this.labelCell68.ReadOnly = false;
			this.labelCell68.Selectable = false;
			this.labelCell68.Size = new System.Drawing.Size(195, 20);
			this.labelCell68.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.labelCell68.TabIndex = 73;
			this.labelCell68.Value = "Spouse\'s social security number";
			// テキスト;
			this.textBoxCell11.Location = new System.Drawing.Point(738, 81);
			this.textBoxCell11.Name = "textBoxCell11";
			this.textBoxCell11.Size = new System.Drawing.Size(77, 20);
			this.textBoxCell11.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDot, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell11.TabIndex = 74;
			// イメージ;
			this.imageCell2.Location = new System.Drawing.Point(738, 101);
			this.imageCell2.Name = "imageCell2";
			this.imageCell2.ReadOnly = false;
			this.imageCell2.Selectable = false;
			this.imageCell2.Size = new System.Drawing.Size(195, 41);
			this.imageCell2.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
			};
			this.imageCell2.TabIndex = 75;
			this.imageCell2.Value = ((System.Drawing.Image)(resources.GetObject("imageCell2.Value")));
			// ラベル;
			this.labelCell72.Location = new System.Drawing.Point(738, 142);
			this.labelCell72.Name = "labelCell72";
			this.labelCell72.ReadOnly = false;
			this.labelCell72.Selectable = false;
			this.labelCell72.Size = new System.Drawing.Size(195, 41);
			this.labelCell72.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
				Font = new System.Drawing.Font("Microsoft Sans Serif", 9F),
				Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True,
			};
			this.labelCell72.TabIndex = 77;
			this.labelCell72.Value = "Checking a box below will not change you tax or refund.";
			// チェック;
			this.checkBoxCell1.Location = new System.Drawing.Point(738, 183);
			this.checkBoxCell1.Name = "checkBoxCell1";
			this.checkBoxCell1.Size = new System.Drawing.Size(77, 19);
			this.checkBoxCell1.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
				},
			};
			this.checkBoxCell1.TabIndex = 79;
			this.checkBoxCell1.Text = " You";
			// テキスト;
			this.textBoxCell12.Location = new System.Drawing.Point(815, 40);
			this.textBoxCell12.Name = "textBoxCell12";
			this.textBoxCell12.Size = new System.Drawing.Size(42, 21);
			this.textBoxCell12.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDot, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell12.TabIndex = 82;
			// テキスト;
			this.textBoxCell13.Location = new System.Drawing.Point(815, 81);
			this.textBoxCell13.Name = "textBoxCell13";
			this.textBoxCell13.Size = new System.Drawing.Size(42, 20);
			this.textBoxCell13.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDot, System.Drawing.Color.Black),
									Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DashDot, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell13.TabIndex = 84;
			// テキスト;
			this.textBoxCell14.Location = new System.Drawing.Point(857, 40);
			this.textBoxCell14.Name = "textBoxCell14";
			this.textBoxCell14.Size = new System.Drawing.Size(76, 21);
			this.textBoxCell14.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell14.TabIndex = 92;
			// テキスト;
			this.textBoxCell15.Location = new System.Drawing.Point(857, 81);
			this.textBoxCell15.Name = "textBoxCell15";
			this.textBoxCell15.Size = new System.Drawing.Size(76, 20);
			this.textBoxCell15.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell15.TabIndex = 94;
			// ラベル;
			this.labelCell11.Location = new System.Drawing.Point(615, 0);
			this.labelCell11.Name = "labelCell11";
			this.labelCell11.ReadOnly = false;
			this.labelCell11.Selectable = false;
			this.labelCell11.Size = new System.Drawing.Size(37, 20);
			this.labelCell11.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.RoundedBorder()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
				ImeMode = System.Windows.Forms.ImeMode.Off,
			};
			this.labelCell11.TabIndex = 100;
			this.labelCell11.Value = ",20";
			// ラベル;
			this.labelCell24.Location = new System.Drawing.Point(615, 101);
			this.labelCell24.Name = "labelCell24";
			this.labelCell24.ReadOnly = false;
			this.labelCell24.Selectable = false;
			this.labelCell24.Size = new System.Drawing.Size(100, 21);
			this.labelCell24.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.RoundedBorder()
				{
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter,
			};
			this.labelCell24.TabIndex = 104;
			this.labelCell24.Value = "Apt.no.";
			// テキスト;
			this.textBoxCell9.Location = new System.Drawing.Point(615, 122);
			this.textBoxCell9.Name = "textBoxCell9";
			this.textBoxCell9.Size = new System.Drawing.Size(100, 20);
			this.textBoxCell9.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
									Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell9.TabIndex = 107;
			// ラベル;
			this.labelCell19.Location = new System.Drawing.Point(715, 0);
			this.labelCell19.Name = "labelCell19";
			this.labelCell19.ReadOnly = false;
			this.labelCell19.Selectable = false;
			this.labelCell19.Size = new System.Drawing.Size(218, 20);
			this.labelCell19.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
				Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F),
				ImeMode = System.Windows.Forms.ImeMode.Off,
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter,
			};
			this.labelCell19.TabIndex = 108;
			this.labelCell19.Value = "OMB No. 1545-0074";
			// ラベル;
			this.labelCell23.Location = new System.Drawing.Point(715, 20);
			this.labelCell23.Name = "labelCell23";
			this.labelCell23.ReadOnly = false;
			this.labelCell23.Selectable = false;
			this.labelCell23.Size = new System.Drawing.Size(23, 20);
			this.labelCell23.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.labelCell23.TabIndex = 109;
			// ラベル;
			this.labelCell28.Location = new System.Drawing.Point(715, 40);
			this.labelCell28.Name = "labelCell28";
			this.labelCell28.ReadOnly = false;
			this.labelCell28.Selectable = false;
			this.labelCell28.Size = new System.Drawing.Size(23, 21);
			this.labelCell28.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
				ImeMode = System.Windows.Forms.ImeMode.Off,
			};
			this.labelCell28.TabIndex = 110;
			// ラベル;
			this.labelCell33.Location = new System.Drawing.Point(715, 61);
			this.labelCell33.Name = "labelCell33";
			this.labelCell33.ReadOnly = false;
			this.labelCell33.Selectable = false;
			this.labelCell33.Size = new System.Drawing.Size(23, 20);
			this.labelCell33.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.labelCell33.TabIndex = 111;
			// ラベル;
			this.labelCell34.Location = new System.Drawing.Point(715, 81);
			this.labelCell34.Name = "labelCell34";
			this.labelCell34.ReadOnly = false;
			this.labelCell34.Selectable = false;
			this.labelCell34.Size = new System.Drawing.Size(23, 20);
			this.labelCell34.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
				ImeMode = System.Windows.Forms.ImeMode.Off,
			};
			this.labelCell34.TabIndex = 112;
			// ラベル;
			this.labelCell35.Location = new System.Drawing.Point(715, 101);
			this.labelCell35.Name = "labelCell35";
			this.labelCell35.ReadOnly = false;
			this.labelCell35.Selectable = false;
			this.labelCell35.Size = new System.Drawing.Size(23, 41);
			this.labelCell35.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
			};
			this.labelCell35.TabIndex = 113;
			// ラベル;
			this.labelCell38.Location = new System.Drawing.Point(715, 142);
			this.labelCell38.Name = "labelCell38";
			this.labelCell38.ReadOnly = false;
			this.labelCell38.Selectable = false;
			this.labelCell38.Size = new System.Drawing.Size(23, 21);
			this.labelCell38.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.labelCell38.TabIndex = 115;
			// ラベル;
			this.labelCell39.Location = new System.Drawing.Point(715, 163);
			this.labelCell39.Name = "labelCell39";
			this.labelCell39.ReadOnly = false;
			this.labelCell39.Selectable = false;
			this.labelCell39.Size = new System.Drawing.Size(23, 20);
			this.labelCell39.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.labelCell39.TabIndex = 116;
			// イメージ;
			this.imageCell4.Location = new System.Drawing.Point(715, 183);
			this.imageCell4.Name = "imageCell4";
			this.imageCell4.ReadOnly = false;
			this.imageCell4.Selectable = false;
			this.imageCell4.Size = new System.Drawing.Size(23, 19);
			this.imageCell4.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
				},
			};
			this.imageCell4.TabIndex = 117;
			this.imageCell4.Value = ((System.Drawing.Image)(resources.GetObject("imageCell4.Value")));
			// イメージ;
			this.imageCell3.Location = new System.Drawing.Point(113, 183);
			this.imageCell3.Name = "imageCell3";
			this.imageCell3.ReadOnly = false;
			this.imageCell3.Selectable = false;
			this.imageCell3.Size = new System.Drawing.Size(16, 19);
			this.imageCell3.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
				},
			};
			this.imageCell3.TabIndex = 127;
			this.imageCell3.Value = ((System.Drawing.Image)(resources.GetObject("imageCell3.Value")));
			// チェック;
			this.checkBoxCell3.Location = new System.Drawing.Point(815, 183);
			this.checkBoxCell3.Name = "checkBoxCell3";
			this.checkBoxCell3.Size = new System.Drawing.Size(118, 19);
			this.checkBoxCell3.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
				},
			};
			this.checkBoxCell3.TabIndex = 128;
			this.checkBoxCell3.Text = "  Spouse";
			// ラベル;
			this.labelCell12.Location = new System.Drawing.Point(0, 202);
			this.labelCell12.Name = "labelCell12";
			this.labelCell12.ReadOnly = false;
			this.labelCell12.Selectable = false;
			this.labelCell12.Size = new System.Drawing.Size(130, 42);
			this.labelCell12.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
				Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold),
			};
			this.labelCell12.TabIndex = 129;
			this.labelCell12.Value = "Filing Status";
			// チェック;
			this.checkBoxCell2.Location = new System.Drawing.Point(161, 202);
			this.checkBoxCell2.Name = "checkBoxCell2";
			this.checkBoxCell2.Size = new System.Drawing.Size(379, 21);
			this.checkBoxCell2.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
			};
			this.checkBoxCell2.TabIndex = 130;
			this.checkBoxCell2.Text = " Single";
			// チェック;
			this.checkBoxCell4.Location = new System.Drawing.Point(161, 223);
			this.checkBoxCell4.Name = "checkBoxCell4";
			this.checkBoxCell4.Size = new System.Drawing.Size(379, 21);
			this.checkBoxCell4.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.checkBoxCell4.TabIndex = 133;
			this.checkBoxCell4.Text = " Married filing jointly (even if only one had income)";
			// ラベル;
			this.labelCell36.Location = new System.Drawing.Point(0, 244);
			this.labelCell36.Name = "labelCell36";
			this.labelCell36.ReadOnly = false;
			this.labelCell36.Selectable = false;
			this.labelCell36.Size = new System.Drawing.Size(130, 42);
			this.labelCell36.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
				},
				Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F),
				Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True,
			};
			this.labelCell36.TabIndex = 135;
			this.labelCell36.Value = "Check only one box.";
			// チェック;
			this.checkBoxCell5.Location = new System.Drawing.Point(161, 244);
			this.checkBoxCell5.Name = "checkBoxCell5";
			this.checkBoxCell5.Size = new System.Drawing.Size(379, 21);
			this.checkBoxCell5.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.checkBoxCell5.TabIndex = 136;
			this.checkBoxCell5.Text = "Married filing separately. Enter spouse\'s SSN above  and full name here.";
			// テキスト;
			this.textBoxCell17.Location = new System.Drawing.Point(586, 244);
			this.textBoxCell17.Name = "textBoxCell17";
			this.textBoxCell17.Size = new System.Drawing.Size(351, 21);
			this.textBoxCell17.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell17.TabIndex = 137;
			// イメージ;
			this.imageCell5.Location = new System.Drawing.Point(161, 265);
			this.imageCell5.Name = "imageCell5";
			this.imageCell5.ReadOnly = false;
			this.imageCell5.Selectable = false;
			this.imageCell5.Size = new System.Drawing.Size(33, 21);
			this.imageCell5.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
				},
			};
			this.imageCell5.TabIndex = 139;
			this.imageCell5.Value = ((System.Drawing.Image)(resources.GetObject("imageCell5.Value")));
			// テキスト;
			this.textBoxCell16.Location = new System.Drawing.Point(194, 265);
			this.textBoxCell16.Name = "textBoxCell16";
			this.textBoxCell16.Size = new System.Drawing.Size(346, 21);
			this.textBoxCell16.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
							new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
							new GrapeCity.Win.MultiRow.CellStyle
							{
								Border = new GrapeCity.Win.MultiRow.Border()
								{
									Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								},
							},
			});
			this.textBoxCell16.TabIndex = 144;
			// チェック;
			this.checkBoxCell6.CheckAlign = System.Drawing.ContentAlignment.TopLeft;
			this.checkBoxCell6.Location = new System.Drawing.Point(563, 202);
			this.checkBoxCell6.Name = "checkBoxCell6";
			this.checkBoxCell6.Size = new System.Drawing.Size(374, 42);
			this.checkBoxCell6.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black),
				},
				Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True,
				TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft,
			};
			this.checkBoxCell6.TabIndex = 145;
			this.checkBoxCell6.Text = "Head of household (with qualifying person). (See instructions.) If the qualifyin" +
				"g person is a child but not your dependent, enter this child\'s name here.";
			// イメージ;
			this.imageCell6.Location = new System.Drawing.Point(563, 244);
			this.imageCell6.Name = "imageCell6";
			this.imageCell6.ReadOnly = false;
			this.imageCell6.Selectable = false;
			this.imageCell6.Size = new System.Drawing.Size(23, 21);
			this.imageCell6.Style = new GrapeCity.Win.MultiRow.CellStyle
			{
				Border = new GrapeCity.Win.MultiRow.Border(),
			};
			this.imageCell6.TabIndex = 147;
			this.imageCell6.Value = ((System.Drawing.Image)(resources.GetObject("imageCell6.Value")));
			// ラベル;
			this.labelCell50.Location = new System.Drawing.Point(563, 265);
			this.labelCell50.Name = "labelCell50";
			this.labelCell50.ReadOnly = false;
			this.labelCell50.Size = new System.Drawing.Size(374, 21);
        }
    }
}
