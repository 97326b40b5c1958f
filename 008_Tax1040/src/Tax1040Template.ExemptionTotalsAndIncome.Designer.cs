namespace Tax1040
{
	[global::System.ComponentModel.ToolboxItem(true)]
	public sealed partial class Tax1040Template : global::GrapeCity.Win.MultiRow.Template
	{
		#region コンポーネント デザイナーで生成されたコード
		//***********************************************************************
		// コード: コンポーネント デザイナーで生成
		//***********************************************************************

		private void InitializeComponentPart6()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Tax1040Template));
			GrapeCity.Win.MultiRow.CellStyle cellStyle1 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border1 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle2 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border2 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle3 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border3 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle4 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border4 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle5 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border5 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle6 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border6 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle7 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border7 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle8 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border8 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle9 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border9 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle10 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border10 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle11 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border11 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle12 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border12 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle13 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border13 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle14 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border14 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle15 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border15 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle16 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border16 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle17 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border17 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle18 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border18 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle19 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border19 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle20 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border20 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle21 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border21 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle22 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border22 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle23 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border23 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle24 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border24 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle25 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border25 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle26 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border26 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle27 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border27 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle28 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border28 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle29 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border29 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle30 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border30 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle31 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border31 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle32 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border32 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle33 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border33 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle34 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border34 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle35 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border35 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle36 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border36 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle37 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border37 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle38 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border38 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle39 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border39 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle40 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border40 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle41 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border41 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle42 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border42 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle43 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border43 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle44 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border44 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle45 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border45 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle46 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border46 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle47 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border47 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle48 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border48 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle49 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border49 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle50 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border50 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle51 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border51 = new GrapeCity.Win.MultiRow.Border();
			GrapeCity.Win.MultiRow.CellStyle cellStyle52 = new GrapeCity.Win.MultiRow.CellStyle();
			GrapeCity.Win.MultiRow.Border border52 = new GrapeCity.Win.MultiRow.Border();
			// 
			// labelCell45
			// 
			this.labelCell45.Selectable = false;
			this.labelCell45.Size = new System.Drawing.Size(25, 18);
			cellStyle1.Border = border1;
			this.labelCell45.Style = cellStyle1;
			this.labelCell45.TabIndex = 237;
			this.labelCell45.Value = "(4)";
			// 
			// checkBoxCell9
			// 
			this.checkBoxCell9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.checkBoxCell9.Location = new System.Drawing.Point(585, 380);
			this.checkBoxCell9.Name = "checkBoxCell9";
			this.checkBoxCell9.Size = new System.Drawing.Size(160, 24);
			border2.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border2.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border2.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle2.Border = border2;
			cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			this.checkBoxCell9.Style = cellStyle2;
			this.checkBoxCell9.TabIndex = 239;
			// 
			// checkBoxCell10
			// 
			this.checkBoxCell10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.checkBoxCell10.Location = new System.Drawing.Point(585, 404);
			this.checkBoxCell10.Name = "checkBoxCell10";
			this.checkBoxCell10.Size = new System.Drawing.Size(160, 25);
			border3.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border3.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border3.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border3.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle3.Border = border3;
			cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			this.checkBoxCell10.Style = cellStyle3;
			this.checkBoxCell10.TabIndex = 240;
			// 
			// checkBoxCell11
			// 
			this.checkBoxCell11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.checkBoxCell11.Location = new System.Drawing.Point(585, 429);
			this.checkBoxCell11.Name = "checkBoxCell11";
			this.checkBoxCell11.Size = new System.Drawing.Size(160, 24);
			border4.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border4.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border4.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border4.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle4.Border = border4;
			cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			this.checkBoxCell11.Style = cellStyle4;
			this.checkBoxCell11.TabIndex = 241;
			// 
			// checkBoxCell12
			// 
			this.checkBoxCell12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.checkBoxCell12.Location = new System.Drawing.Point(585, 453);
			this.checkBoxCell12.Name = "checkBoxCell12";
			this.checkBoxCell12.Size = new System.Drawing.Size(160, 24);
			border5.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border5.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border5.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border5.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle5.Border = border5;
			cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			this.checkBoxCell12.Style = cellStyle5;
			this.checkBoxCell12.TabIndex = 242;
			// 
			// labelCell61
			// 
			this.labelCell61.Location = new System.Drawing.Point(132, 352);
			this.labelCell61.Name = "labelCell61";
			this.labelCell61.ReadOnly = false;
			this.labelCell61.Selectable = false;
			this.labelCell61.Size = new System.Drawing.Size(15, 14);
			cellStyle6.Border = border6;
			this.labelCell61.Style = cellStyle6;
			this.labelCell61.TabIndex = 243;
			// 
			// labelCell65
			// 
			this.labelCell65.Location = new System.Drawing.Point(147, 352);
			this.labelCell65.Name = "labelCell65";
			this.labelCell65.ReadOnly = false;
			this.labelCell65.Selectable = false;
			this.labelCell65.Size = new System.Drawing.Size(15, 14);
			cellStyle7.Border = border7;
			this.labelCell65.Style = cellStyle7;
			this.labelCell65.TabIndex = 245;
			// 
			// labelCell70
			// 
			this.labelCell70.Location = new System.Drawing.Point(585, 352);
			this.labelCell70.Name = "labelCell70";
			this.labelCell70.ReadOnly = false;
			this.labelCell70.Selectable = false;
			this.labelCell70.Size = new System.Drawing.Size(160, 28);
			border8.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle8.Border = border8;
			cellStyle8.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
			this.labelCell70.Style = cellStyle8;
			this.labelCell70.TabIndex = 247;
			this.labelCell70.Value = "qualifying for child tax credit (see page 15)";
			// 
			// labelCell69
			// 
			this.labelCell69.Location = new System.Drawing.Point(132, 310);
			this.labelCell69.Name = "labelCell69";
			this.labelCell69.ReadOnly = false;
			this.labelCell69.Selectable = false;
			this.labelCell69.Size = new System.Drawing.Size(15, 24);
			border9.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle9.Border = border9;
			this.labelCell69.Style = cellStyle9;
			this.labelCell69.TabIndex = 249;
			// 
			// labelCell77
			// 
			this.labelCell77.Location = new System.Drawing.Point(132, 334);
			this.labelCell77.Name = "labelCell77";
			this.labelCell77.ReadOnly = false;
			this.labelCell77.Selectable = false;
			this.labelCell77.Size = new System.Drawing.Size(15, 18);
			cellStyle10.Border = border10;
			this.labelCell77.Style = cellStyle10;
			this.labelCell77.TabIndex = 250;
			// 
			// imageCell7
			// 
			this.imageCell7.Location = new System.Drawing.Point(610, 334);
			this.imageCell7.Name = "imageCell7";
			this.imageCell7.ReadOnly = false;
			this.imageCell7.Selectable = false;
			this.imageCell7.Size = new System.Drawing.Size(24, 18);
			cellStyle11.Border = border11;
			this.imageCell7.Style = cellStyle11;
			this.imageCell7.TabIndex = 251;
			this.imageCell7.Value = resources.GetObject("imageCell7.Value");
			// 
			// checkBoxCell13
			// 
			this.checkBoxCell13.Location = new System.Drawing.Point(97, 453);
			this.checkBoxCell13.Name = "checkBoxCell13";
			this.checkBoxCell13.Size = new System.Drawing.Size(35, 24);
			cellStyle12.Border = border12;
			this.checkBoxCell13.Style = cellStyle12;
			this.checkBoxCell13.TabIndex = 260;
			// 
			// imageCell8
			// 
			this.imageCell8.Location = new System.Drawing.Point(72, 453);
			this.imageCell8.Name = "imageCell8";
			this.imageCell8.ReadOnly = false;
			this.imageCell8.Selectable = false;
			this.imageCell8.Size = new System.Drawing.Size(25, 24);
			cellStyle13.Border = border13;
			this.imageCell8.Style = cellStyle13;
			this.imageCell8.TabIndex = 269;
			this.imageCell8.Value = resources.GetObject("imageCell8.Value");
			// 
			// labelCell49
			// 
			this.labelCell49.Location = new System.Drawing.Point(147, 477);
			this.labelCell49.Name = "labelCell49";
			this.labelCell49.ReadOnly = false;
			this.labelCell49.Selectable = false;
			this.labelCell49.Size = new System.Drawing.Size(15, 25);
			cellStyle14.Border = border14;
			cellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off;
			this.labelCell49.Style = cellStyle14;
			this.labelCell49.TabIndex = 271;
			this.labelCell49.Value = "d";
			// 
			// labelCell42
			// 
			this.labelCell42.Location = new System.Drawing.Point(745, 477);
			this.labelCell42.Name = "labelCell42";
			this.labelCell42.ReadOnly = false;
			this.labelCell42.Selectable = false;
			this.labelCell42.Size = new System.Drawing.Size(21, 25);
			cellStyle15.Border = border15;
			this.labelCell42.Style = cellStyle15;
			this.labelCell42.TabIndex = 276;
			// 
			// labelCell53
			// 
			this.labelCell53.Location = new System.Drawing.Point(0, 477);
			this.labelCell53.Name = "labelCell53";
			this.labelCell53.ReadOnly = false;
			this.labelCell53.Selectable = false;
			this.labelCell53.Size = new System.Drawing.Size(147, 25);
			cellStyle16.Border = border16;
			this.labelCell53.Style = cellStyle16;
			this.labelCell53.TabIndex = 277;
			// 
			// labelCell63
			// 
			this.labelCell63.Location = new System.Drawing.Point(162, 477);
			this.labelCell63.Name = "labelCell63";
			this.labelCell63.ReadOnly = false;
			this.labelCell63.Selectable = false;
			this.labelCell63.Size = new System.Drawing.Size(583, 25);
			cellStyle17.Border = border17;
			cellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off;
			this.labelCell63.Style = cellStyle17;
			this.labelCell63.TabIndex = 280;
			this.labelCell63.Value = "  Total number of exemptions claimed  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
			// 
			// textBoxCell40
			// 
			this.textBoxCell40.Location = new System.Drawing.Point(885, 286);
			this.textBoxCell40.Name = "textBoxCell40";
			this.textBoxCell40.Size = new System.Drawing.Size(48, 28);
			border18.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border18.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
			cellStyle18.Border = border18;
			this.textBoxCell40.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
				new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
				cellStyle18});
			this.textBoxCell40.TabIndex = 283;
			// 
			// textBoxCell43
			// 
			this.textBoxCell43.Location = new System.Drawing.Point(885, 314);
			this.textBoxCell43.Name = "textBoxCell43";
			this.textBoxCell43.Size = new System.Drawing.Size(48, 42);
			border19.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border19.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle19.Border = border19;
			this.textBoxCell43.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
				new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
				cellStyle19});
			this.textBoxCell43.TabIndex = 286;
			// 
			// textBoxCell42
			// 
			this.textBoxCell42.Location = new System.Drawing.Point(885, 438);
			this.textBoxCell42.Name = "textBoxCell42";
			this.textBoxCell42.Size = new System.Drawing.Size(48, 29);
			border20.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border20.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle20.Border = border20;
			this.textBoxCell42.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
				new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
				cellStyle20});
			this.textBoxCell42.TabIndex = 292;
			// 
			// textBoxCell47
			// 
			this.textBoxCell47.Location = new System.Drawing.Point(885, 467);
			this.textBoxCell47.Name = "textBoxCell47";
			this.textBoxCell47.Size = new System.Drawing.Size(48, 35);
			border21.Outline = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
			cellStyle21.Border = border21;
			this.textBoxCell47.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
				new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
				cellStyle21});
			this.textBoxCell47.TabIndex = 295;
			// 
			// labelCell64
			// 
			this.labelCell64.Location = new System.Drawing.Point(791, 341);
			this.labelCell64.Name = "labelCell64";
			this.labelCell64.ReadOnly = false;
			this.labelCell64.Selectable = false;
			this.labelCell64.Size = new System.Drawing.Size(94, 15);
			cellStyle22.Border = border22;
			this.labelCell64.Style = cellStyle22;
			this.labelCell64.TabIndex = 299;
			this.labelCell64.Value = "lived with you";
			// 
			// labelCell47
			// 
			this.labelCell47.Location = new System.Drawing.Point(779, 286);
			this.labelCell47.Name = "labelCell47";
			this.labelCell47.ReadOnly = false;
			this.labelCell47.Selectable = false;
			this.labelCell47.Size = new System.Drawing.Size(106, 28);
			border23.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
			cellStyle23.Border = border23;
			cellStyle23.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.labelCell47.Style = cellStyle23;
			this.labelCell47.TabIndex = 301;
			this.labelCell47.Value = "Boxes checked on 6a and 6b";
			// 
			// labelCell55
			// 
			this.labelCell55.Location = new System.Drawing.Point(779, 314);
			this.labelCell55.Name = "labelCell55";
			this.labelCell55.ReadOnly = false;
			this.labelCell55.Selectable = false;
			this.labelCell55.Size = new System.Drawing.Size(106, 27);
			cellStyle24.Border = border24;
			cellStyle24.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.labelCell55.Style = cellStyle24;
			this.labelCell55.TabIndex = 302;
			this.labelCell55.Value = "No. of children on 6c who: ";
			// 
			// imageCell9
			// 
			this.imageCell9.Location = new System.Drawing.Point(779, 341);
			this.imageCell9.Name = "imageCell9";
			this.imageCell9.ReadOnly = false;
			this.imageCell9.Selectable = false;
			this.imageCell9.Size = new System.Drawing.Size(12, 15);
			cellStyle25.Border = border25;
			this.imageCell9.Style = cellStyle25;
			this.imageCell9.TabIndex = 303;
			this.imageCell9.Value = resources.GetObject("imageCell9.Value");
			// 
			// labelCell78
			// 
			this.labelCell78.Location = new System.Drawing.Point(779, 438);
			this.labelCell78.Name = "labelCell78";
			this.labelCell78.ReadOnly = false;
			this.labelCell78.Selectable = false;
			this.labelCell78.Size = new System.Drawing.Size(106, 29);
			cellStyle26.Border = border26;
			cellStyle26.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.labelCell78.Style = cellStyle26;
			this.labelCell78.TabIndex = 304;
			this.labelCell78.Value = "Dependents on 6c not entered above";
			// 
			// labelCell79
			// 
			this.labelCell79.Location = new System.Drawing.Point(779, 467);
			this.labelCell79.Name = "labelCell79";
			this.labelCell79.ReadOnly = false;
			this.labelCell79.Selectable = false;
			this.labelCell79.Size = new System.Drawing.Size(106, 18);
			cellStyle27.Border = border27;
			this.labelCell79.Style = cellStyle27;
			this.labelCell79.TabIndex = 305;
			this.labelCell79.Value = "Add numbers on ";
			// 
			// labelCell74
			// 
			this.labelCell74.Location = new System.Drawing.Point(791, 356);
			this.labelCell74.Name = "labelCell74";
			this.labelCell74.ReadOnly = false;
			this.labelCell74.Selectable = false;
			this.labelCell74.Size = new System.Drawing.Size(94, 82);
			cellStyle28.Border = border28;
			cellStyle28.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			cellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft;
			cellStyle28.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			cellStyle28.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.labelCell74.Style = cellStyle28;
			this.labelCell74.TabIndex = 306;
			this.labelCell74.Value = "did not live with you due to divorce or separation  (see instructions)";
			// 
			// imageCell10
			// 
			this.imageCell10.Location = new System.Drawing.Point(779, 356);
			this.imageCell10.Name = "imageCell10";
			this.imageCell10.ReadOnly = false;
			this.imageCell10.Selectable = false;
			this.imageCell10.Size = new System.Drawing.Size(12, 15);
			cellStyle29.Border = border29;
			cellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft;
			this.imageCell10.Style = cellStyle29;
			this.imageCell10.TabIndex = 308;
			this.imageCell10.Value = resources.GetObject("imageCell10.Value");
			// 
			// textBoxCell38
			// 
			this.textBoxCell38.Location = new System.Drawing.Point(885, 356);
			this.textBoxCell38.Name = "textBoxCell38";
			this.textBoxCell38.Size = new System.Drawing.Size(48, 82);
			border30.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			border30.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
			cellStyle30.Border = border30;
			this.textBoxCell38.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
				new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
				cellStyle30});
			this.textBoxCell38.TabIndex = 309;
			// 
			// labelCell56
			// 
			this.labelCell56.Location = new System.Drawing.Point(779, 485);
			this.labelCell56.Name = "labelCell56";
			this.labelCell56.ReadOnly = false;
			this.labelCell56.Selectable = false;
			this.labelCell56.Size = new System.Drawing.Size(67, 17);
			cellStyle31.Border = border31;
			this.labelCell56.Style = cellStyle31;
			this.labelCell56.TabIndex = 310;
			this.labelCell56.Value = "lines above";
			// 
			// imageCell12
			// 
			this.imageCell12.Location = new System.Drawing.Point(846, 485);
			this.imageCell12.Name = "imageCell12";
			this.imageCell12.ReadOnly = false;
			this.imageCell12.Selectable = false;
			this.imageCell12.Size = new System.Drawing.Size(21, 17);
			cellStyle32.Border = border32;
			this.imageCell12.Style = cellStyle32;
			this.imageCell12.TabIndex = 312;
			this.imageCell12.Value = resources.GetObject("imageCell12.Value");
			// 
			// imageCell11
			// 
			this.imageCell11.Location = new System.Drawing.Point(779, 371);
			this.imageCell11.Name = "imageCell11";
			this.imageCell11.ReadOnly = false;
			this.imageCell11.Selectable = false;
			this.imageCell11.Size = new System.Drawing.Size(12, 67);
			cellStyle33.Border = border33;
			cellStyle33.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft;
			this.imageCell11.Style = cellStyle33;
			this.imageCell11.TabIndex = 316;
			// 
			// labelCell86
			// 
			this.labelCell86.Location = new System.Drawing.Point(867, 485);
			this.labelCell86.Name = "labelCell86";
			this.labelCell86.ReadOnly = false;
			this.labelCell86.Selectable = false;
			this.labelCell86.Size = new System.Drawing.Size(18, 17);
			cellStyle34.Border = border34;
			this.labelCell86.Style = cellStyle34;
			this.labelCell86.TabIndex = 324;
			// 
			// textBoxCell39
			// 
			this.textBoxCell39.Location = new System.Drawing.Point(-1, 510);
			this.textBoxCell39.Name = "textBoxCell39";
			this.textBoxCell39.ReadOnly = true;
			this.textBoxCell39.Selectable = false;
			this.textBoxCell39.Size = new System.Drawing.Size(125, 42);
			border35.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
			cellStyle35.Border = border35;
			cellStyle35.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75F, System.Drawing.FontStyle.Bold);
			this.textBoxCell39.Style = cellStyle35;
			this.textBoxCell39.TabIndex = 325;
			this.textBoxCell39.Value = "Income";
			// 
			// textBoxCell41
			// 
			this.textBoxCell41.Location = new System.Drawing.Point(124, 510);
			this.textBoxCell41.Name = "textBoxCell41";
			this.textBoxCell41.ReadOnly = true;
			this.textBoxCell41.Selectable = false;
			this.textBoxCell41.Size = new System.Drawing.Size(18, 21);
			border36.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
			cellStyle36.Border = border36;
			cellStyle36.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			cellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
			this.textBoxCell41.Style = cellStyle36;
			this.textBoxCell41.TabIndex = 326;
			this.textBoxCell41.Value = "7";
			// 
			// textBoxCell44
			// 
			this.textBoxCell44.Location = new System.Drawing.Point(156, 510);
			this.textBoxCell44.Name = "textBoxCell44";
			this.textBoxCell44.ReadOnly = true;
			this.textBoxCell44.Selectable = false;
			this.textBoxCell44.Size = new System.Drawing.Size(393, 21);
			border37.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
			cellStyle37.Border = border37;
			this.textBoxCell44.Style = cellStyle37;
			this.textBoxCell44.TabIndex = 327;
			this.textBoxCell44.Value = "Wages,salaries,tips,etc. Attach Form(s)W-2  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
			// 
			// textBoxCell46
			// 
			this.textBoxCell46.Location = new System.Drawing.Point(124, 531);
			this.textBoxCell46.Name = "textBoxCell46";
			this.textBoxCell46.ReadOnly = true;
			this.textBoxCell46.Selectable = false;
			this.textBoxCell46.Size = new System.Drawing.Size(18, 21);
			cellStyle38.Border = border38;
			cellStyle38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			cellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
			this.textBoxCell46.Style = cellStyle38;
			this.textBoxCell46.TabIndex = 329;
			this.textBoxCell46.Value = "8";
			// 
			// textBoxCell48
			// 
			this.textBoxCell48.Location = new System.Drawing.Point(156, 531);
			this.textBoxCell48.Name = "textBoxCell48";
			this.textBoxCell48.ReadOnly = true;
			this.textBoxCell48.Selectable = false;
			this.textBoxCell48.Size = new System.Drawing.Size(51, 21);
			cellStyle39.Border = border39;
			cellStyle39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.textBoxCell48.Style = cellStyle39;
			this.textBoxCell48.TabIndex = 330;
			this.textBoxCell48.Value = "Taxable";
			// 
			// textBoxCell49
			// 
			this.textBoxCell49.Location = new System.Drawing.Point(-1, 552);
			this.textBoxCell49.Name = "textBoxCell49";
			this.textBoxCell49.ReadOnly = true;
			this.textBoxCell49.Selectable = false;
			this.textBoxCell49.Size = new System.Drawing.Size(125, 126);
			cellStyle40.Border = border40;
			cellStyle40.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold);
			cellStyle40.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
			this.textBoxCell49.Style = cellStyle40;
			this.textBoxCell49.TabIndex = 331;
			this.textBoxCell49.Value = "Attach Form(s) W-2 here. Also attach Forms W-2G and 1099-R if tax was withheld.";
			// 
			// textBoxCell50
			// 
			this.textBoxCell50.Location = new System.Drawing.Point(124, 552);
			this.textBoxCell50.Name = "textBoxCell50";
			this.textBoxCell50.ReadOnly = true;
			this.textBoxCell50.Selectable = false;
			this.textBoxCell50.Size = new System.Drawing.Size(18, 21);
			cellStyle41.Border = border41;
			cellStyle41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			cellStyle41.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
			this.textBoxCell50.Style = cellStyle41;
			this.textBoxCell50.TabIndex = 332;
			// 
			// textBoxCell51
			// 
			this.textBoxCell51.Location = new System.Drawing.Point(156, 552);
			this.textBoxCell51.Name = "textBoxCell51";
			this.textBoxCell51.ReadOnly = true;
			this.textBoxCell51.Selectable = false;
			this.textBoxCell51.Size = new System.Drawing.Size(69, 21);
			cellStyle42.Border = border42;
			cellStyle42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.textBoxCell51.Style = cellStyle42;
			this.textBoxCell51.TabIndex = 333;
			this.textBoxCell51.Value = "Tax-exempt";
			// 
			// textBoxCell53
			// 
			this.textBoxCell53.Location = new System.Drawing.Point(124, 573);
			this.textBoxCell53.Name = "textBoxCell53";
			this.textBoxCell53.ReadOnly = true;
			this.textBoxCell53.Selectable = false;
			this.textBoxCell53.Size = new System.Drawing.Size(18, 21);
			cellStyle43.Border = border43;
			cellStyle43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			cellStyle43.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
			this.textBoxCell53.Style = cellStyle43;
			this.textBoxCell53.TabIndex = 335;
			this.textBoxCell53.Value = "9";
			// 
			// textBoxCell54
			// 
			this.textBoxCell54.Location = new System.Drawing.Point(156, 573);
			this.textBoxCell54.Name = "textBoxCell54";
			this.textBoxCell54.ReadOnly = true;
			this.textBoxCell54.Selectable = false;
			this.textBoxCell54.Size = new System.Drawing.Size(475, 21);
			cellStyle44.Border = border44;
			this.textBoxCell54.Style = cellStyle44;
			this.textBoxCell54.TabIndex = 336;
			this.textBoxCell54.Value = "Oridinary dividends Attach Schedule B if required  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  .";
			// 
			// textBoxCell56
			// 
			this.textBoxCell56.Location = new System.Drawing.Point(124, 594);
			this.textBoxCell56.Name = "textBoxCell56";
			this.textBoxCell56.ReadOnly = true;
			this.textBoxCell56.Selectable = false;
			this.textBoxCell56.Size = new System.Drawing.Size(18, 21);
			cellStyle45.Border = border45;
			cellStyle45.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			cellStyle45.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
			this.textBoxCell56.Style = cellStyle45;
			this.textBoxCell56.TabIndex = 338;
			// 
			// textBoxCell57
			// 
			this.textBoxCell57.Location = new System.Drawing.Point(156, 594);
			this.textBoxCell57.Name = "textBoxCell57";
			this.textBoxCell57.ReadOnly = true;
			this.textBoxCell57.Selectable = false;
			this.textBoxCell57.Size = new System.Drawing.Size(354, 21);
			cellStyle46.Border = border46;
			this.textBoxCell57.Style = cellStyle46;
			this.textBoxCell57.TabIndex = 339;
			this.textBoxCell57.Value = "Qualified dividends .  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  ..  .  .  .  .";
			// 
			// textBoxCell59
			// 
			this.textBoxCell59.Location = new System.Drawing.Point(124, 615);
			this.textBoxCell59.Name = "textBoxCell59";
			this.textBoxCell59.ReadOnly = true;
			this.textBoxCell59.Selectable = false;
			this.textBoxCell59.Size = new System.Drawing.Size(18, 21);
			cellStyle47.Border = border47;
			cellStyle47.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			cellStyle47.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
			this.textBoxCell59.Style = cellStyle47;
			this.textBoxCell59.TabIndex = 341;
			this.textBoxCell59.Value = "10";
			// 
			// textBoxCell60
			// 
			this.textBoxCell60.Location = new System.Drawing.Point(156, 615);
			this.textBoxCell60.Name = "textBoxCell60";
			this.textBoxCell60.ReadOnly = true;
			this.textBoxCell60.Selectable = false;
			this.textBoxCell60.Size = new System.Drawing.Size(541, 21);
			cellStyle48.Border = border48;
			this.textBoxCell60.Style = cellStyle48;
			this.textBoxCell60.TabIndex = 342;
			this.textBoxCell60.Value = "Taxable refunds,credits,or offsets of state and local income taxes  .  .  .  .  .  .  .  .";
			// 
			// textBoxCell62
			// 
			this.textBoxCell62.Location = new System.Drawing.Point(124, 636);
			this.textBoxCell62.Name = "textBoxCell62";
			this.textBoxCell62.ReadOnly = true;
			this.textBoxCell62.Selectable = false;
			this.textBoxCell62.Size = new System.Drawing.Size(18, 21);
			cellStyle49.Border = border49;
			cellStyle49.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			cellStyle49.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
			this.textBoxCell62.Style = cellStyle49;
			this.textBoxCell62.TabIndex = 344;
			this.textBoxCell62.Value = "11";
			// 
			// textBoxCell63
			// 
			this.textBoxCell63.Location = new System.Drawing.Point(156, 636);
			this.textBoxCell63.Name = "textBoxCell63";
			this.textBoxCell63.ReadOnly = true;
			this.textBoxCell63.Selectable = false;
			this.textBoxCell63.Size = new System.Drawing.Size(541, 21);
			cellStyle50.Border = border50;
			this.textBoxCell63.Style = cellStyle50;
			this.textBoxCell63.TabIndex = 345;
			this.textBoxCell63.Value = "Alimony received  .  .  .  .  .  .  .  .  .  .  .  .  ";
			// 
			// textBoxCell65
			// 
			this.textBoxCell65.Location = new System.Drawing.Point(124, 657);
			this.textBoxCell65.Name = "textBoxCell65";
			this.textBoxCell65.ReadOnly = true;
			this.textBoxCell65.Selectable = false;
			this.textBoxCell65.Size = new System.Drawing.Size(18, 21);
			cellStyle51.Border = border51;
			cellStyle51.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			cellStyle51.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
			this.textBoxCell65.Style = cellStyle51;
			this.textBoxCell65.TabIndex = 347;
			this.textBoxCell65.Value = "12";
			// 
			// textBoxCell66
			// 
			this.textBoxCell66.Location = new System.Drawing.Point(156, 657);
			this.textBoxCell66.Name = "textBoxCell66";
			this.textBoxCell66.ReadOnly = true;
			this.textBoxCell66.Selectable = false;
			this.textBoxCell66.Size = new System.Drawing.Size(541, 21);
			cellStyle52.Border = border52;
			this.textBoxCell66.Style = cellStyle52;
			this.textBoxCell66.TabIndex = 348;
			this.textBoxCell66.Value = "Business income or (loss). Attach Schedule C or C-EZ  .  .  .  .  .  .  .  .  .  ";
			// 
			// textBoxCell67
			// 
			this.textBoxCell67.Location = new System.Drawing.Point(-1, 678);
			this.textBoxCell67.Name = "textBoxCell67";
			this.textBoxCell67.ReadOnly = true;
			this.textBoxCell67.Selectable = false;
			this.textBoxCell67.Size = new System.Drawing.Size(125, 21);
		}

		#endregion
	}
}
