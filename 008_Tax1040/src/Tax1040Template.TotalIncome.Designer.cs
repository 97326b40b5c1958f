#pragma warning disable 1591

namespace Tax1040
{
    using System.Drawing;
    using GrapeCity.Win.MultiRow;
    
    
    public sealed partial class Tax1040Template : GrapeCity.Win.MultiRow.Template
    {
        private void InitializeComponentPart9()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Tax1040Template));
            this.textBoxCell106.Selectable = false;
            this.textBoxCell106.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell106.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft};
            this.textBoxCell106.TabIndex = 538;
            this.textBoxCell106.Value = "b";
            this.textBoxCell107.Location = new System.Drawing.Point(142, 615);
            this.textBoxCell107.Name = "textBoxCell107";
            this.textBoxCell107.ReadOnly = true;
            this.textBoxCell107.Selectable = false;
            this.textBoxCell107.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell107.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft};
            this.textBoxCell107.TabIndex = 539;
            this.textBoxCell108.Location = new System.Drawing.Point(142, 636);
            this.textBoxCell108.Name = "textBoxCell108";
            this.textBoxCell108.ReadOnly = true;
            this.textBoxCell108.Selectable = false;
            this.textBoxCell108.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell108.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft};
            this.textBoxCell108.TabIndex = 540;
            this.textBoxCell112.Location = new System.Drawing.Point(142, 657);
            this.textBoxCell112.Name = "textBoxCell112";
            this.textBoxCell112.ReadOnly = true;
            this.textBoxCell112.Selectable = false;
            this.textBoxCell112.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell112.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft};
            this.textBoxCell112.TabIndex = 541;
            this.textBoxCell114.Location = new System.Drawing.Point(142, 678);
            this.textBoxCell114.Name = "textBoxCell114";
            this.textBoxCell114.ReadOnly = true;
            this.textBoxCell114.Selectable = false;
            this.textBoxCell114.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell114.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft};
            this.textBoxCell114.TabIndex = 542;
            this.textBoxCell115.Location = new System.Drawing.Point(142, 699);
            this.textBoxCell115.Name = "textBoxCell115";
            this.textBoxCell115.ReadOnly = true;
            this.textBoxCell115.Selectable = false;
            this.textBoxCell115.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell115.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft};
            this.textBoxCell115.TabIndex = 543;
            this.textBoxCell116.Location = new System.Drawing.Point(142, 720);
            this.textBoxCell116.Name = "textBoxCell116";
            this.textBoxCell116.ReadOnly = true;
            this.textBoxCell116.Selectable = false;
            this.textBoxCell116.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell116.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft};
            this.textBoxCell116.TabIndex = 544;
            this.textBoxCell116.Value = "a";
            this.textBoxCell117.Location = new System.Drawing.Point(142, 741);
            this.textBoxCell117.Name = "textBoxCell117";
            this.textBoxCell117.ReadOnly = true;
            this.textBoxCell117.Selectable = false;
            this.textBoxCell117.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell117.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft};
            this.textBoxCell117.TabIndex = 545;
            this.textBoxCell117.Value = "a";
            this.textBoxCell121.Location = new System.Drawing.Point(142, 762);
            this.textBoxCell121.Name = "textBoxCell121";
            this.textBoxCell121.ReadOnly = true;
            this.textBoxCell121.Selectable = false;
            this.textBoxCell121.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell121.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold)};
            this.textBoxCell121.TabIndex = 546;
            this.textBoxCell122.Location = new System.Drawing.Point(142, 783);
            this.textBoxCell122.Name = "textBoxCell122";
            this.textBoxCell122.ReadOnly = true;
            this.textBoxCell122.Selectable = false;
            this.textBoxCell122.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell122.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold)};
            this.textBoxCell122.TabIndex = 547;
            this.textBoxCell123.Location = new System.Drawing.Point(142, 804);
            this.textBoxCell123.Name = "textBoxCell123";
            this.textBoxCell123.ReadOnly = true;
            this.textBoxCell123.Selectable = false;
            this.textBoxCell123.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell123.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold)};
            this.textBoxCell123.TabIndex = 548;
            this.textBoxCell124.Location = new System.Drawing.Point(142, 825);
            this.textBoxCell124.Name = "textBoxCell124";
            this.textBoxCell124.ReadOnly = true;
            this.textBoxCell124.Selectable = false;
            this.textBoxCell124.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell124.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold)};
            this.textBoxCell124.TabIndex = 549;
            this.textBoxCell124.Value = "a";
            this.textBoxCell125.Location = new System.Drawing.Point(142, 846);
            this.textBoxCell125.Name = "textBoxCell125";
            this.textBoxCell125.ReadOnly = true;
            this.textBoxCell125.Selectable = false;
            this.textBoxCell125.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell125.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold)};
            this.textBoxCell125.TabIndex = 550;
            this.textBoxCell127.Location = new System.Drawing.Point(124, 867);
            this.textBoxCell127.Name = "textBoxCell127";
            this.textBoxCell127.ReadOnly = true;
            this.textBoxCell127.Selectable = false;
            this.textBoxCell127.Size = new System.Drawing.Size(18, 21);
            this.textBoxCell127.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold)};
            this.textBoxCell127.TabIndex = 552;
            this.textBoxCell127.Value = "22";
            this.textBoxCell130.Location = new System.Drawing.Point(142, 867);
            this.textBoxCell130.Name = "textBoxCell130";
            this.textBoxCell130.ReadOnly = true;
            this.textBoxCell130.Selectable = false;
            this.textBoxCell130.Size = new System.Drawing.Size(14, 21);
            this.textBoxCell130.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold)};
            this.textBoxCell130.TabIndex = 553;
            this.textBoxCell131.Location = new System.Drawing.Point(156, 867);
            this.textBoxCell131.Name = "textBoxCell131";
            this.textBoxCell131.ReadOnly = true;
            this.textBoxCell131.Selectable = false;
            this.textBoxCell131.Size = new System.Drawing.Size(393, 21);
            this.textBoxCell131.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border()};
            this.textBoxCell131.TabIndex = 554;
            this.textBoxCell131.Value = "Combine the amounts in the far right column for lines 7 through 21.       This is y" +
    "our ";
            this.textBoxCell144.Location = new System.Drawing.Point(697, 867);
            this.textBoxCell144.Name = "textBoxCell144";
            this.textBoxCell144.ReadOnly = true;
            this.textBoxCell144.Selectable = false;
            this.textBoxCell144.Size = new System.Drawing.Size(23, 21);
            this.textBoxCell144.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border() {
                    Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                    Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                    Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                    Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)},
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold),
                TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter};
            this.textBoxCell144.TabIndex = 562;
            this.textBoxCell144.Value = "22";
            this.textBoxCell145.Location = new System.Drawing.Point(720, 867);
            this.textBoxCell145.Name = "textBoxCell145";
            this.textBoxCell145.Size = new System.Drawing.Size(140, 21);
            this.textBoxCell145.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell145.TabIndex = 563;
            this.imageCell13.Location = new System.Drawing.Point(536, 678);
            this.imageCell13.Name = "imageCell13";
            this.imageCell13.Selectable = false;
            this.imageCell13.Size = new System.Drawing.Size(13, 21);
            this.imageCell13.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border()};
            this.imageCell13.TabIndex = 569;
            this.imageCell13.Value = resources.GetObject("imageCell13.Value");
            this.checkBoxCell14.Location = new System.Drawing.Point(549, 678);
            this.checkBoxCell14.Name = "checkBoxCell14";
            this.checkBoxCell14.ReadOnly = true;
            this.checkBoxCell14.Size = new System.Drawing.Size(148, 21);
            this.checkBoxCell14.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border()};
            this.checkBoxCell14.TabIndex = 570;
            this.textBoxCell148.Location = new System.Drawing.Point(631, 573);
            this.textBoxCell148.Name = "textBoxCell148";
            this.textBoxCell148.ReadOnly = true;
            this.textBoxCell148.Selectable = false;
            this.textBoxCell148.Size = new System.Drawing.Size(66, 21);
            this.textBoxCell148.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border()};
            this.textBoxCell148.TabIndex = 571;
            this.textBoxCell152.Location = new System.Drawing.Point(631, 510);
            this.textBoxCell152.Name = "textBoxCell152";
            this.textBoxCell152.ReadOnly = true;
            this.textBoxCell152.Selectable = false;
            this.textBoxCell152.Size = new System.Drawing.Size(66, 21);
            this.textBoxCell152.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border() {
                    Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)}};
            this.textBoxCell152.TabIndex = 575;
            this.textBoxCell157.Location = new System.Drawing.Point(631, 531);
            this.textBoxCell157.Name = "textBoxCell157";
            this.textBoxCell157.ReadOnly = true;
            this.textBoxCell157.Selectable = false;
            this.textBoxCell157.Size = new System.Drawing.Size(66, 21);
            this.textBoxCell157.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border()};
            this.textBoxCell157.TabIndex = 576;
            this.imageCell14.Location = new System.Drawing.Point(631, 867);
            this.imageCell14.Name = "imageCell14";
            this.imageCell14.Selectable = false;
            this.imageCell14.Size = new System.Drawing.Size(66, 21);
            this.imageCell14.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border()};
            this.imageCell14.TabIndex = 588;
            this.imageCell14.Value = resources.GetObject("imageCell14.Value");
            this.textBoxCell158.Location = new System.Drawing.Point(631, 552);
            this.textBoxCell158.Name = "textBoxCell158";
            this.textBoxCell158.Size = new System.Drawing.Size(66, 21);
            this.textBoxCell158.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell158.TabIndex = 589;
            this.textBoxCell159.Location = new System.Drawing.Point(631, 594);
            this.textBoxCell159.Name = "textBoxCell159";
            this.textBoxCell159.Size = new System.Drawing.Size(66, 21);
            this.textBoxCell159.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell159.TabIndex = 590;
            this.textBoxCell141.Location = new System.Drawing.Point(549, 867);
            this.textBoxCell141.Name = "textBoxCell141";
            this.textBoxCell141.ReadOnly = true;
            this.textBoxCell141.Selectable = false;
            this.textBoxCell141.Size = new System.Drawing.Size(82, 21);
            this.textBoxCell141.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold)};
            this.textBoxCell141.TabIndex = 597;
            this.textBoxCell141.Value = "total income";
            this.textBoxCell118.Location = new System.Drawing.Point(860, 510);
            this.textBoxCell118.Name = "textBoxCell118";
            this.textBoxCell118.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell118.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black)}}});
            this.textBoxCell118.TabIndex = 598;
            this.textBoxCell132.Location = new System.Drawing.Point(860, 531);
            this.textBoxCell132.Name = "textBoxCell132";
            this.textBoxCell132.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell132.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell132.TabIndex = 599;
            this.textBoxCell133.Location = new System.Drawing.Point(860, 552);
            this.textBoxCell133.Name = "textBoxCell133";
            this.textBoxCell133.Size = new System.Drawing.Size(77, 42);
            this.textBoxCell133.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell133.TabIndex = 600;
            this.textBoxCell139.Location = new System.Drawing.Point(860, 594);
            this.textBoxCell139.Name = "textBoxCell139";
            this.textBoxCell139.Size = new System.Drawing.Size(77, 42);
            this.textBoxCell139.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell139.TabIndex = 602;
            this.textBoxCell142.Location = new System.Drawing.Point(860, 636);
            this.textBoxCell142.Name = "textBoxCell142";
            this.textBoxCell142.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell142.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell142.TabIndex = 604;
            this.textBoxCell143.Location = new System.Drawing.Point(860, 657);
            this.textBoxCell143.Name = "textBoxCell143";
            this.textBoxCell143.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell143.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell143.TabIndex = 605;
            this.textBoxCell153.Location = new System.Drawing.Point(860, 678);
            this.textBoxCell153.Name = "textBoxCell153";
            this.textBoxCell153.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell153.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell153.TabIndex = 606;
            this.textBoxCell154.Location = new System.Drawing.Point(860, 699);
            this.textBoxCell154.Name = "textBoxCell154";
            this.textBoxCell154.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell154.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell154.TabIndex = 607;
            this.textBoxCell160.Location = new System.Drawing.Point(860, 720);
            this.textBoxCell160.Name = "textBoxCell160";
            this.textBoxCell160.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell160.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell160.TabIndex = 608;
            this.textBoxCell161.Location = new System.Drawing.Point(860, 741);
            this.textBoxCell161.Name = "textBoxCell161";
            this.textBoxCell161.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell161.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell161.TabIndex = 609;
            this.textBoxCell162.Location = new System.Drawing.Point(860, 762);
            this.textBoxCell162.Name = "textBoxCell162";
            this.textBoxCell162.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell162.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell162.TabIndex = 610;
            this.textBoxCell163.Location = new System.Drawing.Point(860, 783);
            this.textBoxCell163.Name = "textBoxCell163";
            this.textBoxCell163.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell163.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell163.TabIndex = 611;
            this.textBoxCell166.Location = new System.Drawing.Point(860, 804);
            this.textBoxCell166.Name = "textBoxCell166";
            this.textBoxCell166.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell166.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell166.TabIndex = 612;
            this.textBoxCell167.Location = new System.Drawing.Point(860, 825);
            this.textBoxCell167.Name = "textBoxCell167";
            this.textBoxCell167.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell167.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell167.TabIndex = 613;
            this.textBoxCell168.Location = new System.Drawing.Point(860, 846);
            this.textBoxCell168.Name = "textBoxCell168";
            this.textBoxCell168.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell168.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Medium, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell168.TabIndex = 614;
            this.textBoxCell169.Location = new System.Drawing.Point(860, 867);
            this.textBoxCell169.Name = "textBoxCell169";
            this.textBoxCell169.Size = new System.Drawing.Size(77, 21);
            this.textBoxCell169.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        new GrapeCity.Win.MultiRow.CellStyle() {
                            Border = new GrapeCity.Win.MultiRow.Border() {
                                Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black),
                                Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)}}});
            this.textBoxCell169.TabIndex = 615;
            this.textBoxCell58.Location = new System.Drawing.Point(-1, 867);
            this.textBoxCell58.Name = "textBoxCell58";
            this.textBoxCell58.ReadOnly = true;
            this.textBoxCell58.Selectable = false;
            this.textBoxCell58.Size = new System.Drawing.Size(125, 21);
            this.textBoxCell58.Style = new GrapeCity.Win.MultiRow.CellStyle() {
                Border = new GrapeCity.Win.MultiRow.Border(),
                Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold),
                Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True};
            this.textBoxCell58.TabIndex = 619;
        }
    }
}

#pragma warning restore 1591
