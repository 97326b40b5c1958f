////////////////////////////////////////////////////////////////////////////////
/// <summary>
/// Tax1040Template クラス
/// Template(MultiRowTemplate)を実装したクラス
/// </summary>
#pragma warning disable 1591
namespace Tax1040
{
    using GrapeCity.Win.MultiRow;

    public sealed partial class Tax1040Template : Template
    {
		/// <summary>
		/// Sets position, size, style and tab order for a block of cells; entry fields combine the
		/// named style newCellStyle1 with thin black border edges.
		/// </summary>
		private void InitializeComponentPart14()
		{
			this.textBoxCell780.Selectable = false;
			this.textBoxCell780.Size = new System.Drawing.Size(21, 21);
			this.textBoxCell780.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Webdings", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(2))) };
			this.textBoxCell780.TabIndex = 1420;
			this.textBoxCell780.Value = "";
			this.textBoxCell268.Location = new System.Drawing.Point(633, 1490);
			this.textBoxCell268.Name = "textBoxCell268";
			this.textBoxCell268.Size = new System.Drawing.Size(64, 21);
			this.textBoxCell268.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell268.TabIndex = 1427;
			this.textBoxCell270.Location = new System.Drawing.Point(633, 1511);
			this.textBoxCell270.Name = "textBoxCell270";
			this.textBoxCell270.Size = new System.Drawing.Size(64, 21);
			this.textBoxCell270.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell270.TabIndex = 1428;
			this.textBoxCell272.Location = new System.Drawing.Point(633, 1532);
			this.textBoxCell272.Name = "textBoxCell272";
			this.textBoxCell272.Size = new System.Drawing.Size(64, 20);
			this.textBoxCell272.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell272.TabIndex = 1429;
			this.textBoxCell273.Location = new System.Drawing.Point(633, 1552);
			this.textBoxCell273.Name = "textBoxCell273";
			this.textBoxCell273.Size = new System.Drawing.Size(64, 21);
			this.textBoxCell273.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell273.TabIndex = 1430;
			this.textBoxCell274.Location = new System.Drawing.Point(633, 1573);
			this.textBoxCell274.Name = "textBoxCell274";
			this.textBoxCell274.Size = new System.Drawing.Size(64, 21);
			this.textBoxCell274.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell274.TabIndex = 1431;
			this.textBoxCell279.Location = new System.Drawing.Point(633, 1594);
			this.textBoxCell279.Name = "textBoxCell279";
			this.textBoxCell279.Size = new System.Drawing.Size(64, 20);
			this.textBoxCell279.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell279.TabIndex = 1432;
			this.textBoxCell301.Location = new System.Drawing.Point(633, 1614);
			this.textBoxCell301.Name = "textBoxCell301";
			this.textBoxCell301.Size = new System.Drawing.Size(64, 21);
			this.textBoxCell301.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell301.TabIndex = 1433;
			this.textBoxCell302.Location = new System.Drawing.Point(654, 1284);
			this.textBoxCell302.Name = "textBoxCell302";
			this.textBoxCell302.Size = new System.Drawing.Size(43, 41);
			this.textBoxCell302.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
			this.textBoxCell302.TabIndex = 1457;
			this.textBoxCell819.Location = new System.Drawing.Point(646, 1325);
			this.textBoxCell819.Name = "textBoxCell819";
			this.textBoxCell819.Selectable = false;
			this.textBoxCell819.Size = new System.Drawing.Size(21, 21);
			this.textBoxCell819.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border() };
			this.textBoxCell819.TabIndex = 1461;
			this.textBoxCell819.Value = "39b";
			this.checkBoxCell24.Location = new System.Drawing.Point(675, 1325);
			this.checkBoxCell24.Name = "checkBoxCell24";
			this.checkBoxCell24.Size = new System.Drawing.Size(22, 21);
			this.checkBoxCell24.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
			this.checkBoxCell24.TabIndex = 1502;
			this.labelCell610.Location = new System.Drawing.Point(683, 1470);
			this.labelCell610.Name = "labelCell610";
			this.labelCell610.ReadOnly = false;
			this.labelCell610.Selectable = false;
			this.labelCell610.Size = new System.Drawing.Size(14, 20);
			this.labelCell610.Style = new GrapeCity.Win.MultiRow.CellStyle() { Font = new System.Drawing.Font("Webdings", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(2))), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
			this.labelCell610.TabIndex = 1508;
			this.labelCell610.Value = "";
			this.labelCell485.Location = new System.Drawing.Point(683, 1656);
			this.labelCell485.Name = "labelCell485";
			this.labelCell485.ReadOnly = false;
			this.labelCell485.Selectable = false;
			this.labelCell485.Size = new System.Drawing.Size(14, 20);
			this.labelCell485.Style = new GrapeCity.Win.MultiRow.CellStyle() { Font = new System.Drawing.Font("Webdings", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(2))), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
			this.labelCell485.TabIndex = 1517;
			this.labelCell485.Value = "";
			this.labelCell85.Location = new System.Drawing.Point(156, 1305);
			this.labelCell85.Name = "labelCell85";
			this.labelCell85.ReadOnly = false;
			this.labelCell85.Selectable = false;
			this.labelCell85.Size = new System.Drawing.Size(48, 20);
			this.labelCell85.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border() };
			this.labelCell85.TabIndex = 1539;
			this.labelCell85.Value = "if:";
			this.textBoxCell250.Location = new System.Drawing.Point(142, 1264);
			this.textBoxCell250.Name = "textBoxCell250";
			this.textBoxCell250.Selectable = false;
			this.textBoxCell250.Size = new System.Drawing.Size(14, 20);
			this.textBoxCell250.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.textBoxCell250.TabIndex = 1540;
			this.textBoxCell896.Location = new System.Drawing.Point(142, 1284);
			this.textBoxCell896.Name = "textBoxCell896";
			this.textBoxCell896.Selectable = false;
			this.textBoxCell896.Size = new System.Drawing.Size(14, 21);
			this.textBoxCell896.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.textBoxCell896.TabIndex = 1542;
			this.textBoxCell896.Value = "a";
			this.textBoxCell897.Location = new System.Drawing.Point(142, 1305);
			this.textBoxCell897.Name = "textBoxCell897";
			this.textBoxCell897.Selectable = false;
			this.textBoxCell897.Size = new System.Drawing.Size(14, 20);
			this.textBoxCell897.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.textBoxCell897.TabIndex = 1543;
			this.textBoxCell898.Location = new System.Drawing.Point(142, 1325);
			this.textBoxCell898.Name = "textBoxCell898";
			this.textBoxCell898.Selectable = false;
			this.textBoxCell898.Size = new System.Drawing.Size(14, 21);
			this.textBoxCell898.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.textBoxCell898.TabIndex = 1544;
			this.textBoxCell898.Value = "b";
			this.textBoxCell899.Location = new System.Drawing.Point(142, 1367);
			this.textBoxCell899.Name = "textBoxCell899";
			this.textBoxCell899.Selectable = false;
			this.textBoxCell899.Size = new System.Drawing.Size(14, 20);
			this.textBoxCell899.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.textBoxCell899.TabIndex = 1545;
			this.labelCell653.Location = new System.Drawing.Point(142, 1387);
			this.labelCell653.Name = "labelCell653";
			this.labelCell653.ReadOnly = false;
			this.labelCell653.Selectable = false;
			this.labelCell653.Size = new System.Drawing.Size(14, 21);
			this.labelCell653.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell653.TabIndex = 1546;
			this.labelCell654.Location = new System.Drawing.Point(142, 1408);
			this.labelCell654.Name = "labelCell654";
			this.labelCell654.ReadOnly = false;
			this.labelCell654.Selectable = false;
			this.labelCell654.Size = new System.Drawing.Size(14, 21);
			this.labelCell654.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell654.TabIndex = 1547;
			this.labelCell655.Location = new System.Drawing.Point(142, 1429);
			this.labelCell655.Name = "labelCell655";
			this.labelCell655.ReadOnly = false;
			this.labelCell655.Selectable = false;
			this.labelCell655.Size = new System.Drawing.Size(14, 20);
			this.labelCell655.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell655.TabIndex = 1548;
			this.labelCell656.Location = new System.Drawing.Point(142, 1449);
			this.labelCell656.Name = "labelCell656";
			this.labelCell656.ReadOnly = false;
			this.labelCell656.Selectable = false;
			this.labelCell656.Size = new System.Drawing.Size(14, 21);
			this.labelCell656.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell656.TabIndex = 1549;
			this.labelCell657.Location = new System.Drawing.Point(142, 1470);
			this.labelCell657.Name = "labelCell657";
			this.labelCell657.ReadOnly = false;
			this.labelCell657.Selectable = false;
			this.labelCell657.Size = new System.Drawing.Size(14, 20);
			this.labelCell657.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell657.TabIndex = 1550;
			this.labelCell658.Location = new System.Drawing.Point(142, 1490);
			this.labelCell658.Name = "labelCell658";
			this.labelCell658.ReadOnly = false;
			this.labelCell658.Selectable = false;
			this.labelCell658.Size = new System.Drawing.Size(14, 21);
			this.labelCell658.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell658.TabIndex = 1551;
			this.labelCell659.Location = new System.Drawing.Point(142, 1511);
			this.labelCell659.Name = "labelCell659";
			this.labelCell659.ReadOnly = false;
			this.labelCell659.Selectable = false;
			this.labelCell659.Size = new System.Drawing.Size(14, 21);
			this.labelCell659.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell659.TabIndex = 1552;
			this.labelCell660.Location = new System.Drawing.Point(142, 1532);
			this.labelCell660.Name = "labelCell660";
			this.labelCell660.ReadOnly = false;
			this.labelCell660.Selectable = false;
			this.labelCell660.Size = new System.Drawing.Size(14, 20);
			this.labelCell660.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell660.TabIndex = 1553;
			this.labelCell661.Location = new System.Drawing.Point(142, 1552);
			this.labelCell661.Name = "labelCell661";
			this.labelCell661.ReadOnly = false;
			this.labelCell661.Selectable = false;
			this.labelCell661.Size = new System.Drawing.Size(14, 21);
			this.labelCell661.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell661.TabIndex = 1554;
			this.labelCell662.Location = new System.Drawing.Point(142, 1573);
			this.labelCell662.Name = "labelCell662";
			this.labelCell662.ReadOnly = false;
			this.labelCell662.Selectable = false;
			this.labelCell662.Size = new System.Drawing.Size(14, 21);
			this.labelCell662.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell662.TabIndex = 1555;
			this.labelCell663.Location = new System.Drawing.Point(142, 1594);
			this.labelCell663.Name = "labelCell663";
			this.labelCell663.ReadOnly = false;
			this.labelCell663.Selectable = false;
			this.labelCell663.Size = new System.Drawing.Size(14, 20);
			this.labelCell663.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell663.TabIndex = 1556;
			this.labelCell664.Location = new System.Drawing.Point(142, 1614);
			this.labelCell664.Name = "labelCell664";
			this.labelCell664.ReadOnly = false;
			this.labelCell664.Selectable = false;
			this.labelCell664.Size = new System.Drawing.Size(14, 21);
			this.labelCell664.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell664.TabIndex = 1557;
			this.labelCell665.Location = new System.Drawing.Point(142, 1635);
			this.labelCell665.Name = "labelCell665";
			this.labelCell665.ReadOnly = false;
			this.labelCell665.Selectable = false;
			this.labelCell665.Size = new System.Drawing.Size(14, 21);
			this.labelCell665.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell665.TabIndex = 1558;
			this.labelCell666.Location = new System.Drawing.Point(142, 1656);
			this.labelCell666.Name = "labelCell666";
			this.labelCell666.ReadOnly = false;
			this.labelCell666.Selectable = false;
			this.labelCell666.Size = new System.Drawing.Size(14, 20);
			this.labelCell666.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.labelCell666.TabIndex = 1559;
			this.textBoxCell935.Location = new System.Drawing.Point(697, 1264);
			this.textBoxCell935.Name = "textBoxCell935";
			this.textBoxCell935.Selectable = false;
			this.textBoxCell935.Size = new System.Drawing.Size(23, 20);
			this.textBoxCell935.Style = new GrapeCity.Win.MultiRow.CellStyle() { Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.textBoxCell935.TabIndex = 1581;
			this.textBoxCell935.Value = "38";
			this.labelCell616.Location = new System.Drawing.Point(697, 1367);
			this.labelCell616.Name = "labelCell616";
			this.labelCell616.ReadOnly = false;
			this.labelCell616.Selectable = false;
			this.labelCell616.Size = new System.Drawing.Size(23, 20);
			this.labelCell616.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.labelCell616.TabIndex = 1586;
			this.labelCell616.Value = "41";
			this.labelCell617.Location = new System.Drawing.Point(697, 1387);
			this.labelCell617.Name = "labelCell617";
			this.labelCell617.ReadOnly = false;
			this.labelCell617.Selectable = false;
			this.labelCell617.Size = new System.Drawing.Size(23, 21);
			this.labelCell617.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.labelCell617.TabIndex = 1587;
			this.labelCell617.Value = "42";
			this.labelCell618.Location = new System.Drawing.Point(697, 1408);
			this.labelCell618.Name = "labelCell618";
			this.labelCell618.ReadOnly = false;
			this.labelCell618.Selectable = false;
			this.labelCell618.Size = new System.Drawing.Size(23, 21);
			this.labelCell618.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.labelCell618.TabIndex = 1588;
			this.labelCell618.Value = "43";
			this.labelCell619.Location = new System.Drawing.Point(697, 1429);
			this.labelCell619.Name = "labelCell619";
			this.labelCell619.ReadOnly = false;
			this.labelCell619.Selectable = false;
			this.labelCell619.Size = new System.Drawing.Size(23, 20);
			this.labelCell619.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.labelCell619.TabIndex = 1589;
			this.labelCell619.Value = "44";
			this.labelCell620.Location = new System.Drawing.Point(697, 1449);
			this.labelCell620.Name = "labelCell620";
			this.labelCell620.ReadOnly = false;
			this.labelCell620.Selectable = false;
			this.labelCell620.Size = new System.Drawing.Size(23, 21);
			this.labelCell620.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.labelCell620.TabIndex = 1590;
			this.labelCell620.Value = "45";
			this.labelCell621.Location = new System.Drawing.Point(697, 1470);
			this.labelCell621.Name = "labelCell621";
			this.labelCell621.ReadOnly = false;
			this.labelCell621.Selectable = false;
			this.labelCell621.Size = new System.Drawing.Size(23, 20);
			this.labelCell621.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.labelCell621.TabIndex = 1591;
			this.labelCell621.Value = "46";
			this.labelCell514.Location = new System.Drawing.Point(697, 1635);
			this.labelCell514.Name = "labelCell514";
			this.labelCell514.ReadOnly = false;
			this.labelCell514.Selectable = false;
			this.labelCell514.Size = new System.Drawing.Size(22, 21);
			this.labelCell514.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.labelCell514.TabIndex = 1599;
			this.labelCell514.Value = "54";
			this.labelCell515.Location = new System.Drawing.Point(697, 1656);
			this.labelCell515.Name = "labelCell515";
			this.labelCell515.ReadOnly = false;
			this.labelCell515.Selectable = false;
			this.labelCell515.Size = new System.Drawing.Size(22, 20);
			this.labelCell515.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.labelCell515.TabIndex = 1600;
			this.labelCell515.Value = "55";
			this.textBoxCell222.Location = new System.Drawing.Point(124, 1346);
			this.textBoxCell222.Name = "textBoxCell222";
			this.textBoxCell222.Selectable = false;
			this.textBoxCell222.Size = new System.Drawing.Size(18, 21);
			this.textBoxCell222.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter };
			this.textBoxCell222.TabIndex = 1622;
			this.textBoxCell222.Value = "40";
			this.textBoxCell223.Location = new System.Drawing.Point(142, 1346);
			this.textBoxCell223.Name = "textBoxCell223";
			this.textBoxCell223.Selectable = false;
			this.textBoxCell223.Size = new System.Drawing.Size(14, 21);
			this.textBoxCell223.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border(), Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold), TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft };
			this.textBoxCell223.TabIndex = 1623;
			this.labelCell679.Location = new System.Drawing.Point(156, 1346);
			this.labelCell679.Name = "labelCell679";
			this.labelCell679.ReadOnly = false;
			this.labelCell679.Selectable = false;
			this.labelCell679.Size = new System.Drawing.Size(541, 21);
			this.labelCell679.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border() };
			this.labelCell679.TabIndex = 1624;
			this.labelCell679.Value = "Itemized deductions (from Schedule A) or your standard deduction (see instructions) " +
    ". .";
			this.textBoxCell271.Location = new System.Drawing.Point(697, 1346);
			this.textBoxCell271.Name = "textBoxCell271";
			this.textBoxCell271.Selectable = false;
			this.textBoxCell271.Size = new System.Drawing.Size(23, 21);
			this.textBoxCell271.Style = new GrapeCity.Win.MultiRow.CellStyle() { Border = new GrapeCity.Win.MultiRow.Border()
				{
					Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
					Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
				}, Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold) };
			this.textBoxCell271.TabIndex = 1636;
			this.textBoxCell271.Value = "40";
			this.textBoxCell304.Location = new System.Drawing.Point(720, 1346);
			this.textBoxCell304.Name = "textBoxCell304";
			this.textBoxCell304.Size = new System.Drawing.Size(140, 21);
			this.textBoxCell304.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell304.TabIndex = 1637;
			this.textBoxCell305.Location = new System.Drawing.Point(860, 1346);
			this.textBoxCell305.Name = "textBoxCell305";
			this.textBoxCell305.Size = new System.Drawing.Size(77, 21);
			this.textBoxCell305.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), new GrapeCity.Win.MultiRow.CellStyle()
						{
							Border = new GrapeCity.Win.MultiRow.Border()
							{
								Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
								Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
							}
						} });
			this.textBoxCell305.TabIndex = 1638;
			this.labelCell91.Location = new System.Drawing.Point(512, 1490);
		}
	}
}
#pragma warning restore 1591
