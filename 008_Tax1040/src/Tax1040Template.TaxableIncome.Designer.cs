namespace Tax1040
{
    partial class Tax1040Template 
    {
        private void InitializeComponentPart12()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Tax1040Template));
            GrapeCity.Win.MultiRow.CellStyle cellStyle430 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border385 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle431 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border386 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle432 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border387 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle433 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border388 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle434 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border389 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle435 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border390 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle436 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border391 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle437 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border392 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle438 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border393 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle439 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border394 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle440 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border395 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle441 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border396 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle442 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border397 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle443 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border398 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle444 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border399 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle445 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border400 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle446 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border401 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle447 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border402 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle448 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border403 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle449 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border404 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle450 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border405 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle451 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border406 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle452 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border407 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle453 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border408 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle454 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border409 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle455 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border410 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle456 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border411 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle457 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border412 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle458 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border413 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle459 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border414 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle460 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border415 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle461 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border416 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle462 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border417 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle463 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border418 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle464 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border419 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle465 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border420 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle466 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border421 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle467 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border422 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle468 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border423 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle469 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border424 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle470 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border425 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle471 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border426 = new GrapeCity.Win.MultiRow.Border();
            // 
            // imageCell15
            // 
            cellStyle430.Border = border385;
            this.imageCell15.Style = cellStyle430;
            this.imageCell15.TabIndex = 841;
            this.imageCell15.Value = ((object)(resources.GetObject("imageCell15.Value")));
            // 
            // textBoxCell388
            // 
            this.textBoxCell388.Location = new System.Drawing.Point(372, 1077);
            this.textBoxCell388.Name = "textBoxCell388";
            this.textBoxCell388.Size = new System.Drawing.Size(48, 21);
            border386.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border386.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle431.Border = border386;
            this.textBoxCell388.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle431);
            this.textBoxCell388.TabIndex = 842;
            // 
            // textBoxCell389
            // 
            this.textBoxCell389.Location = new System.Drawing.Point(420, 1077);
            this.textBoxCell389.Name = "textBoxCell389";
            this.textBoxCell389.Size = new System.Drawing.Size(34, 21);
            border387.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border387.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border387.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle432.Border = border387;
            this.textBoxCell389.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle432);
            this.textBoxCell389.TabIndex = 843;
            // 
            // textBoxCell390
            // 
            this.textBoxCell390.Location = new System.Drawing.Point(454, 1077);
            this.textBoxCell390.Name = "textBoxCell390";
            this.textBoxCell390.Size = new System.Drawing.Size(58, 21);
            border388.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border388.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border388.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle433.Border = border388;
            this.textBoxCell390.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle433);
            this.textBoxCell390.TabIndex = 844;
            // 
            // textBoxCell391
            // 
            this.textBoxCell391.Location = new System.Drawing.Point(512, 1077);
            this.textBoxCell391.Name = "textBoxCell391";
            this.textBoxCell391.ReadOnly = true;
            this.textBoxCell391.Selectable = false;
            this.textBoxCell391.Size = new System.Drawing.Size(39, 21);
            border389.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border389.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border389.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border389.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle434.Border = border389;
            cellStyle434.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle434.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell391.Style = cellStyle434;
            this.textBoxCell391.TabIndex = 845;
            this.textBoxCell391.Value = "31";
            // 
            // textBoxCell393
            // 
            this.textBoxCell393.Location = new System.Drawing.Point(551, 1077);
            this.textBoxCell393.Name = "textBoxCell393";
            this.textBoxCell393.Size = new System.Drawing.Size(82, 21);
            border390.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border390.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border390.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border390.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle435.Border = border390;
            this.textBoxCell393.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle435);
            this.textBoxCell393.TabIndex = 847;
            // 
            // textBoxCell394
            // 
            this.textBoxCell394.Location = new System.Drawing.Point(633, 1077);
            this.textBoxCell394.Name = "textBoxCell394";
            this.textBoxCell394.Size = new System.Drawing.Size(64, 21);
            border391.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border391.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border391.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border391.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle436.Border = border391;
            this.textBoxCell394.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle436);
            this.textBoxCell394.TabIndex = 848;
            // 
            // textBoxCell403
            // 
            this.textBoxCell403.Location = new System.Drawing.Point(512, 1140);
            this.textBoxCell403.Name = "textBoxCell403";
            this.textBoxCell403.ReadOnly = true;
            this.textBoxCell403.Selectable = false;
            this.textBoxCell403.Size = new System.Drawing.Size(39, 21);
            border392.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border392.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border392.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border392.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle437.Border = border392;
            cellStyle437.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle437.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell403.Style = cellStyle437;
            this.textBoxCell403.TabIndex = 857;
            this.textBoxCell403.Value = "34";
            // 
            // textBoxCell405
            // 
            this.textBoxCell405.Location = new System.Drawing.Point(551, 1140);
            this.textBoxCell405.Name = "textBoxCell405";
            this.textBoxCell405.Size = new System.Drawing.Size(82, 21);
            border393.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border393.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border393.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border393.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle438.Border = border393;
            this.textBoxCell405.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle438);
            this.textBoxCell405.TabIndex = 859;
            // 
            // textBoxCell406
            // 
            this.textBoxCell406.Location = new System.Drawing.Point(633, 1140);
            this.textBoxCell406.Name = "textBoxCell406";
            this.textBoxCell406.Size = new System.Drawing.Size(64, 21);
            border394.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border394.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border394.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border394.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle439.Border = border394;
            this.textBoxCell406.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle439);
            this.textBoxCell406.TabIndex = 860;
            // 
            // textBoxCell261
            // 
            this.textBoxCell261.Location = new System.Drawing.Point(633, 1056);
            this.textBoxCell261.Name = "textBoxCell261";
            this.textBoxCell261.Size = new System.Drawing.Size(64, 21);
            border395.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border395.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border395.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border395.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle440.Border = border395;
            this.textBoxCell261.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle440);
            this.textBoxCell261.TabIndex = 861;
            // 
            // textBoxCell283
            // 
            this.textBoxCell283.Location = new System.Drawing.Point(633, 1119);
            this.textBoxCell283.Name = "textBoxCell283";
            this.textBoxCell283.Size = new System.Drawing.Size(64, 21);
            border396.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border396.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border396.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border396.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle441.Border = border396;
            this.textBoxCell283.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle441);
            this.textBoxCell283.TabIndex = 862;
            // 
            // textBoxCell339
            // 
            this.textBoxCell339.Location = new System.Drawing.Point(633, 1098);
            this.textBoxCell339.Name = "textBoxCell339";
            this.textBoxCell339.Size = new System.Drawing.Size(64, 21);
            border397.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border397.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border397.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border397.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle442.Border = border397;
            this.textBoxCell339.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle442);
            this.textBoxCell339.TabIndex = 863;
            // 
            // imageCell17
            // 
            this.imageCell17.Location = new System.Drawing.Point(633, 1203);
            this.imageCell17.Name = "imageCell17";
            this.imageCell17.Selectable = false;
            this.imageCell17.Size = new System.Drawing.Size(64, 21);
            border398.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black);
            cellStyle443.Border = border398;
            this.imageCell17.Style = cellStyle443;
            this.imageCell17.TabIndex = 864;
            this.imageCell17.Value = ((object)(resources.GetObject("imageCell17.Value")));
            // 
            // textBoxCell149
            // 
            this.textBoxCell149.Location = new System.Drawing.Point(354, 1203);
            this.textBoxCell149.Name = "textBoxCell149";
            this.textBoxCell149.ReadOnly = true;
            this.textBoxCell149.Selectable = false;
            this.textBoxCell149.Size = new System.Drawing.Size(279, 21);
            border399.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black);
            cellStyle444.Border = border399;
            cellStyle444.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.textBoxCell149.Style = cellStyle444;
            this.textBoxCell149.TabIndex = 872;
            this.textBoxCell149.Value = "adjust gross income   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            // 
            // textBoxCell85
            // 
            this.textBoxCell85.Location = new System.Drawing.Point(764, 1224);
            this.textBoxCell85.Name = "textBoxCell85";
            this.textBoxCell85.ReadOnly = true;
            this.textBoxCell85.Selectable = false;
            this.textBoxCell85.Size = new System.Drawing.Size(96, 28);
            border400.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border400.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border400.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border400.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
            cellStyle445.Border = border400;
            cellStyle445.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75F, System.Drawing.FontStyle.Bold);
            this.textBoxCell85.Style = cellStyle445;
            this.textBoxCell85.TabIndex = 873;
            this.textBoxCell85.Value = "1040";
            // 
            // textBoxCell150
            // 
            this.textBoxCell150.Location = new System.Drawing.Point(860, 1224);
            this.textBoxCell150.Name = "textBoxCell150";
            this.textBoxCell150.ReadOnly = true;
            this.textBoxCell150.Selectable = false;
            this.textBoxCell150.Size = new System.Drawing.Size(77, 28);
            border401.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border401.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border401.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border401.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
            cellStyle446.Border = border401;
            this.textBoxCell150.Style = cellStyle446;
            this.textBoxCell150.TabIndex = 874;
            this.textBoxCell150.Value = "(2010)";
            // 
            // textBoxCell151
            // 
            this.textBoxCell151.Location = new System.Drawing.Point(633, 1224);
            this.textBoxCell151.Name = "textBoxCell151";
            this.textBoxCell151.ReadOnly = true;
            this.textBoxCell151.Selectable = false;
            this.textBoxCell151.Size = new System.Drawing.Size(87, 28);
            border402.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
            cellStyle447.Border = border402;
            cellStyle447.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            cellStyle447.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            this.textBoxCell151.Style = cellStyle447;
            this.textBoxCell151.TabIndex = 875;
            this.textBoxCell151.Value = "Cat.No.11320B";
            // 
            // textBoxCell73
            // 
            this.textBoxCell73.Location = new System.Drawing.Point(2, 1264);
            this.textBoxCell73.Name = "textBoxCell73";
            this.textBoxCell73.Selectable = false;
            this.textBoxCell73.Size = new System.Drawing.Size(122, 412);
            cellStyle448.Border = border403;
            cellStyle448.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Bold);
            cellStyle448.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.textBoxCell73.Style = cellStyle448;
            this.textBoxCell73.TabIndex = 876;
            this.textBoxCell73.Value = "Tax and Credits";
            // 
            // textBoxCell175
            // 
            this.textBoxCell175.Location = new System.Drawing.Point(124, 1264);
            this.textBoxCell175.Name = "textBoxCell175";
            this.textBoxCell175.Selectable = false;
            this.textBoxCell175.Size = new System.Drawing.Size(18, 20);
            cellStyle449.Border = border404;
            cellStyle449.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle449.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell175.Style = cellStyle449;
            this.textBoxCell175.TabIndex = 877;
            this.textBoxCell175.Value = "38";
            // 
            // textBoxCell178
            // 
            this.textBoxCell178.Location = new System.Drawing.Point(156, 1264);
            this.textBoxCell178.Name = "textBoxCell178";
            this.textBoxCell178.Selectable = false;
            this.textBoxCell178.Size = new System.Drawing.Size(541, 20);
            cellStyle450.Border = border405;
            this.textBoxCell178.Style = cellStyle450;
            this.textBoxCell178.TabIndex = 878;
            this.textBoxCell178.Value = "Amount from line 37 (adjusted gross income) . . . . . . . . . . . . . .";
            // 
            // textBoxCell194
            // 
            this.textBoxCell194.Location = new System.Drawing.Point(720, 1264);
            this.textBoxCell194.Name = "textBoxCell194";
            this.textBoxCell194.Size = new System.Drawing.Size(140, 20);
            this.textBoxCell194.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
            this.textBoxCell194.TabIndex = 885;
            // 
            // textBoxCell204
            // 
            this.textBoxCell204.Location = new System.Drawing.Point(860, 1264);
            this.textBoxCell204.Name = "textBoxCell204";
            this.textBoxCell204.Size = new System.Drawing.Size(77, 20);
            this.textBoxCell204.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
            this.textBoxCell204.TabIndex = 886;
            // 
            // textBoxCell249
            // 
            this.textBoxCell249.Location = new System.Drawing.Point(124, 1284);
            this.textBoxCell249.Name = "textBoxCell249";
            this.textBoxCell249.Selectable = false;
            this.textBoxCell249.Size = new System.Drawing.Size(18, 21);
            cellStyle451.Border = border406;
            cellStyle451.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle451.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell249.Style = cellStyle451;
            this.textBoxCell249.TabIndex = 899;
            this.textBoxCell249.Value = "39";
            // 
            // labelCell83
            // 
            this.labelCell83.Location = new System.Drawing.Point(156, 1284);
            this.labelCell83.Name = "labelCell83";
            this.labelCell83.ReadOnly = false;
            this.labelCell83.Selectable = false;
            this.labelCell83.Size = new System.Drawing.Size(48, 21);
            cellStyle452.Border = border407;
            this.labelCell83.Style = cellStyle452;
            this.labelCell83.TabIndex = 900;
            this.labelCell83.Value = "Check";
            // 
            // labelCell59
            // 
            this.labelCell59.Location = new System.Drawing.Point(204, 1284);
            this.labelCell59.Name = "labelCell59";
            this.labelCell59.ReadOnly = false;
            this.labelCell59.Selectable = false;
            this.labelCell59.Size = new System.Drawing.Size(18, 41);
            cellStyle453.Border = border408;
            cellStyle453.Font = new System.Drawing.Font("Microsoft Sans Serif", 21.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelCell59.Style = cellStyle453;
            this.labelCell59.TabIndex = 901;
            this.labelCell59.Value = "{";
            // 
            // checkBoxCell15
            // 
            this.checkBoxCell15.Location = new System.Drawing.Point(222, 1284);
            this.checkBoxCell15.Name = "checkBoxCell15";
            this.checkBoxCell15.Size = new System.Drawing.Size(252, 21);
            cellStyle454.Border = border409;
            this.checkBoxCell15.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle454);
            this.checkBoxCell15.TabIndex = 902;
            this.checkBoxCell15.Text = "You were born before January 2, 1946,";
            // 
            // textBoxCell266
            // 
            this.textBoxCell266.Location = new System.Drawing.Point(124, 1305);
            this.textBoxCell266.Name = "textBoxCell266";
            this.textBoxCell266.Selectable = false;
            this.textBoxCell266.Size = new System.Drawing.Size(18, 20);
            cellStyle455.Border = border410;
            cellStyle455.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle455.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell266.Style = cellStyle455;
            this.textBoxCell266.TabIndex = 910;
            // 
            // checkBoxCell16
            // 
            this.checkBoxCell16.Location = new System.Drawing.Point(222, 1305);
            this.checkBoxCell16.Name = "checkBoxCell16";
            this.checkBoxCell16.Size = new System.Drawing.Size(252, 20);
            cellStyle456.Border = border411;
            this.checkBoxCell16.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle456);
            this.checkBoxCell16.TabIndex = 913;
            this.checkBoxCell16.Text = "Spouse was born before January 2, 1946,";
            // 
            // textBoxCell280
            // 
            this.textBoxCell280.Location = new System.Drawing.Point(124, 1325);
            this.textBoxCell280.Name = "textBoxCell280";
            this.textBoxCell280.Selectable = false;
            this.textBoxCell280.Size = new System.Drawing.Size(18, 21);
            cellStyle457.Border = border412;
            cellStyle457.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle457.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell280.Style = cellStyle457;
            this.textBoxCell280.TabIndex = 921;
            // 
            // textBoxCell281
            // 
            this.textBoxCell281.Location = new System.Drawing.Point(156, 1325);
            this.textBoxCell281.Name = "textBoxCell281";
            this.textBoxCell281.Selectable = false;
            this.textBoxCell281.Size = new System.Drawing.Size(469, 21);
            cellStyle458.Border = border413;
            this.textBoxCell281.Style = cellStyle458;
            this.textBoxCell281.TabIndex = 922;
            this.textBoxCell281.Value = "If your spouse itemizes on a separate return or you were a dual-status alien, che" +
                "ck here";
            // 
            // textBoxCell320
            // 
            this.textBoxCell320.Location = new System.Drawing.Point(124, 1367);
            this.textBoxCell320.Name = "textBoxCell320";
            this.textBoxCell320.Selectable = false;
            this.textBoxCell320.Size = new System.Drawing.Size(18, 20);
            cellStyle459.Border = border414;
            cellStyle459.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle459.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell320.Style = cellStyle459;
            this.textBoxCell320.TabIndex = 932;
            this.textBoxCell320.Value = "41";
            // 
            // labelCell87
            // 
            this.labelCell87.Location = new System.Drawing.Point(156, 1367);
            this.labelCell87.Name = "labelCell87";
            this.labelCell87.ReadOnly = false;
            this.labelCell87.Selectable = false;
            this.labelCell87.Size = new System.Drawing.Size(541, 20);
            cellStyle460.Border = border415;
            this.labelCell87.Style = cellStyle460;
            this.labelCell87.TabIndex = 933;
            this.labelCell87.Value = "Subtract line 40 from line 38 . . . . . . . . . . . . . . . . . . .";
            // 
            // textBoxCell213
            // 
            this.textBoxCell213.Location = new System.Drawing.Point(720, 1367);
            this.textBoxCell213.Name = "textBoxCell213";
            this.textBoxCell213.Size = new System.Drawing.Size(140, 20);
            border416.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border416.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border416.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border416.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle461.Border = border416;
            this.textBoxCell213.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle461);
            this.textBoxCell213.TabIndex = 940;
            // 
            // textBoxCell214
            // 
            this.textBoxCell214.Location = new System.Drawing.Point(860, 1367);
            this.textBoxCell214.Name = "textBoxCell214";
            this.textBoxCell214.Size = new System.Drawing.Size(77, 20);
            border417.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border417.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border417.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle462.Border = border417;
            this.textBoxCell214.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle462);
            this.textBoxCell214.TabIndex = 941;
            // 
            // labelCell627
            // 
            this.labelCell627.Location = new System.Drawing.Point(124, 1387);
            this.labelCell627.Name = "labelCell627";
            this.labelCell627.ReadOnly = false;
            this.labelCell627.Selectable = false;
            this.labelCell627.Size = new System.Drawing.Size(18, 21);
            cellStyle463.Border = border418;
            cellStyle463.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle463.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell627.Style = cellStyle463;
            this.labelCell627.TabIndex = 943;
            this.labelCell627.Value = "42";
            // 
            // labelCell96
            // 
            this.labelCell96.Location = new System.Drawing.Point(156, 1387);
            this.labelCell96.Name = "labelCell96";
            this.labelCell96.ReadOnly = false;
            this.labelCell96.Selectable = false;
            this.labelCell96.Size = new System.Drawing.Size(541, 21);
            cellStyle464.Border = border419;
            this.labelCell96.Style = cellStyle464;
            this.labelCell96.TabIndex = 944;
            this.labelCell96.Value = "Exemptions. Multiply $3,650 by the number on line 6d . . . . . . . . . . . .";
            // 
            // textBoxCell221
            // 
            this.textBoxCell221.Location = new System.Drawing.Point(720, 1387);
            this.textBoxCell221.Name = "textBoxCell221";
            this.textBoxCell221.Size = new System.Drawing.Size(140, 21);
            border420.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border420.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border420.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border420.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle465.Border = border420;
            this.textBoxCell221.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle465);
            this.textBoxCell221.TabIndex = 951;
            // 
            // textBoxCell224
            // 
            this.textBoxCell224.Location = new System.Drawing.Point(860, 1387);
            this.textBoxCell224.Name = "textBoxCell224";
            this.textBoxCell224.Size = new System.Drawing.Size(77, 21);
            border421.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border421.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border421.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle466.Border = border421;
            this.textBoxCell224.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle466);
            this.textBoxCell224.TabIndex = 952;
            // 
            // labelCell628
            // 
            this.labelCell628.Location = new System.Drawing.Point(124, 1408);
            this.labelCell628.Name = "labelCell628";
            this.labelCell628.ReadOnly = false;
            this.labelCell628.Selectable = false;
            this.labelCell628.Size = new System.Drawing.Size(18, 21);
            cellStyle467.Border = border422;
            cellStyle467.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle467.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell628.Style = cellStyle467;
            this.labelCell628.TabIndex = 954;
            this.labelCell628.Value = "43";
            // 
            // labelCell105
            // 
            this.labelCell105.Location = new System.Drawing.Point(156, 1408);
            this.labelCell105.Name = "labelCell105";
            this.labelCell105.ReadOnly = false;
            this.labelCell105.Selectable = false;
            this.labelCell105.Size = new System.Drawing.Size(541, 21);
            cellStyle468.Border = border423;
            this.labelCell105.Style = cellStyle468;
            this.labelCell105.TabIndex = 955;
            this.labelCell105.Value = "Taxable income. Subtract line 42 from line 41. If line 42 is more than line 41, " +
                "enter -0- . .";
            // 
            // textBoxCell225
            // 
            this.textBoxCell225.Location = new System.Drawing.Point(720, 1408);
            this.textBoxCell225.Name = "textBoxCell225";
            this.textBoxCell225.Size = new System.Drawing.Size(140, 21);
            border424.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border424.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border424.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border424.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle469.Border = border424;
            this.textBoxCell225.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle469);
            this.textBoxCell225.TabIndex = 962;
            // 
            // textBoxCell226
            // 
            this.textBoxCell226.Location = new System.Drawing.Point(860, 1408);
            this.textBoxCell226.Name = "textBoxCell226";
            this.textBoxCell226.Size = new System.Drawing.Size(77, 21);
            border425.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border425.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border425.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle470.Border = border425;
            this.textBoxCell226.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle470);
            this.textBoxCell226.TabIndex = 963;
            // 
            // labelCell629
            // 
            this.labelCell629.Location = new System.Drawing.Point(124, 1429);
            this.labelCell629.Name = "labelCell629";
            this.labelCell629.ReadOnly = false;
            this.labelCell629.Selectable = false;
            this.labelCell629.Size = new System.Drawing.Size(18, 20);
            cellStyle471.Border = border426;
            cellStyle471.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle471.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell629.Style = cellStyle471;
            this.labelCell629.TabIndex = 965;
            this.labelCell629.Value = "44";
            // 
            // textBoxCell230
            // 
            this.textBoxCell230.Location = new System.Drawing.Point(720, 1429);
            this.textBoxCell230.Name = "textBoxCell230";
            this.textBoxCell230.Size = new System.Drawing.Size(140, 20);
        }
    }
}
