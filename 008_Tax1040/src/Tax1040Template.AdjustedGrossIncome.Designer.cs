using System.ComponentModel;

namespace Tax1040 {
    
    
    [ToolboxItem(true)]
    public sealed partial class Tax1040Template : GrapeCity.Win.MultiRow.Template {
        private void InitializeComponentPart10() {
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
            //textBoxCell58
            this.textBoxCell58.Value = "Form 1040-V";
            //textBoxCell45
            this.textBoxCell45.Location = new System.Drawing.Point(-1, 888);
            this.textBoxCell45.Name = "textBoxCell45";
            this.textBoxCell45.ReadOnly = true;
            this.textBoxCell45.Selectable = false;
            this.textBoxCell45.Size = new System.Drawing.Size(125, 336);
            border1.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DoubleLine, System.Drawing.Color.Black);
            cellStyle1.Border = border1;
            cellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75F, System.Drawing.FontStyle.Bold);
            cellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft;
            this.textBoxCell45.Style = cellStyle1;
            this.textBoxCell45.TabIndex = 620;
            this.textBoxCell45.Value = "Adjusted Gross Income";
            //textBoxCell52
            this.textBoxCell52.Location = new System.Drawing.Point(124, 888);
            this.textBoxCell52.Name = "textBoxCell52";
            this.textBoxCell52.ReadOnly = true;
            this.textBoxCell52.Selectable = false;
            this.textBoxCell52.Size = new System.Drawing.Size(18, 21);
            border2.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DoubleLine, System.Drawing.Color.Black);
            cellStyle2.Border = border2;
            cellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell52.Style = cellStyle2;
            this.textBoxCell52.TabIndex = 621;
            this.textBoxCell52.Value = "23";
            //textBoxCell55
            this.textBoxCell55.Location = new System.Drawing.Point(156, 888);
            this.textBoxCell55.Name = "textBoxCell55";
            this.textBoxCell55.ReadOnly = true;
            this.textBoxCell55.Selectable = false;
            this.textBoxCell55.Size = new System.Drawing.Size(356, 21);
            border3.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DoubleLine, System.Drawing.Color.Black);
            cellStyle3.Border = border3;
            this.textBoxCell55.Style = cellStyle3;
            this.textBoxCell55.TabIndex = 622;
            this.textBoxCell55.Value = "Educator expenses  .  .  .  .  . .  .  .  .  . .  .  .  .  . .  .  .  .  . .  .  .  .  . .  .  .  .  . .  .  .  .  . .  .  .  .  .";
            //textBoxCell61
            this.textBoxCell61.Location = new System.Drawing.Point(124, 909);
            this.textBoxCell61.Name = "textBoxCell61";
            this.textBoxCell61.ReadOnly = true;
            this.textBoxCell61.Selectable = false;
            this.textBoxCell61.Size = new System.Drawing.Size(18, 21);
            cellStyle4.Border = border4;
            cellStyle4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell61.Style = cellStyle4;
            this.textBoxCell61.TabIndex = 623;
            this.textBoxCell61.Value = "24";
            //textBoxCell64
            this.textBoxCell64.Location = new System.Drawing.Point(156, 909);
            this.textBoxCell64.Name = "textBoxCell64";
            this.textBoxCell64.ReadOnly = true;
            this.textBoxCell64.Selectable = false;
            this.textBoxCell64.Size = new System.Drawing.Size(356, 42);
            cellStyle5.Border = border5;
            cellStyle5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            cellStyle5.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.textBoxCell64.Style = cellStyle5;
            this.textBoxCell64.TabIndex = 624;
            this.textBoxCell64.Value = "Certain business expenses of reservists, performing artists , and fee-basis gover" +
                "nment officials. Attach Form 2106 or 2106-EZ";
            //textBoxCell76
            this.textBoxCell76.Location = new System.Drawing.Point(124, 930);
            this.textBoxCell76.Name = "textBoxCell76";
            this.textBoxCell76.ReadOnly = true;
            this.textBoxCell76.Selectable = false;
            this.textBoxCell76.Size = new System.Drawing.Size(18, 21);
            cellStyle6.Border = border6;
            cellStyle6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell76.Style = cellStyle6;
            this.textBoxCell76.TabIndex = 626;
            //textBoxCell88
            this.textBoxCell88.Location = new System.Drawing.Point(124, 951);
            this.textBoxCell88.Name = "textBoxCell88";
            this.textBoxCell88.ReadOnly = true;
            this.textBoxCell88.Selectable = false;
            this.textBoxCell88.Size = new System.Drawing.Size(18, 21);
            cellStyle7.Border = border7;
            cellStyle7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell88.Style = cellStyle7;
            this.textBoxCell88.TabIndex = 628;
            this.textBoxCell88.Value = "25";
            //textBoxCell91
            this.textBoxCell91.Location = new System.Drawing.Point(156, 951);
            this.textBoxCell91.Name = "textBoxCell91";
            this.textBoxCell91.ReadOnly = true;
            this.textBoxCell91.Selectable = false;
            this.textBoxCell91.Size = new System.Drawing.Size(356, 21);
            cellStyle8.Border = border8;
            this.textBoxCell91.Style = cellStyle8;
            this.textBoxCell91.TabIndex = 629;
            this.textBoxCell91.Value = "Health savings account deduction. Attach Form 8889";
            //textBoxCell126
            this.textBoxCell126.Location = new System.Drawing.Point(124, 972);
            this.textBoxCell126.Name = "textBoxCell126";
            this.textBoxCell126.ReadOnly = true;
            this.textBoxCell126.Selectable = false;
            this.textBoxCell126.Size = new System.Drawing.Size(18, 21);
            cellStyle9.Border = border9;
            cellStyle9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell126.Style = cellStyle9;
            this.textBoxCell126.TabIndex = 630;
            this.textBoxCell126.Value = "26";
            //textBoxCell129
            this.textBoxCell129.Location = new System.Drawing.Point(156, 972);
            this.textBoxCell129.Name = "textBoxCell129";
            this.textBoxCell129.ReadOnly = true;
            this.textBoxCell129.Selectable = false;
            this.textBoxCell129.Size = new System.Drawing.Size(356, 21);
            cellStyle10.Border = border10;
            this.textBoxCell129.Style = cellStyle10;
            this.textBoxCell129.TabIndex = 631;
            this.textBoxCell129.Value = "Moving expenses. Attach Form 3903   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell136
            this.textBoxCell136.Location = new System.Drawing.Point(124, 993);
            this.textBoxCell136.Name = "textBoxCell136";
            this.textBoxCell136.ReadOnly = true;
            this.textBoxCell136.Selectable = false;
            this.textBoxCell136.Size = new System.Drawing.Size(18, 21);
            cellStyle11.Border = border11;
            cellStyle11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell136.Style = cellStyle11;
            this.textBoxCell136.TabIndex = 632;
            this.textBoxCell136.Value = "27";
            //textBoxCell140
            this.textBoxCell140.Location = new System.Drawing.Point(156, 993);
            this.textBoxCell140.Name = "textBoxCell140";
            this.textBoxCell140.ReadOnly = true;
            this.textBoxCell140.Selectable = false;
            this.textBoxCell140.Size = new System.Drawing.Size(356, 21);
            cellStyle12.Border = border12;
            this.textBoxCell140.Style = cellStyle12;
            this.textBoxCell140.TabIndex = 633;
            this.textBoxCell140.Value = "One-half of self-employment tax. Attach Schedule SE   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell147
            this.textBoxCell147.Location = new System.Drawing.Point(124, 1014);
            this.textBoxCell147.Name = "textBoxCell147";
            this.textBoxCell147.ReadOnly = true;
            this.textBoxCell147.Selectable = false;
            this.textBoxCell147.Size = new System.Drawing.Size(18, 21);
            cellStyle13.Border = border13;
            cellStyle13.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell147.Style = cellStyle13;
            this.textBoxCell147.TabIndex = 634;
            this.textBoxCell147.Value = "28";
            //textBoxCell170
            this.textBoxCell170.Location = new System.Drawing.Point(156, 1014);
            this.textBoxCell170.Name = "textBoxCell170";
            this.textBoxCell170.ReadOnly = true;
            this.textBoxCell170.Selectable = false;
            this.textBoxCell170.Size = new System.Drawing.Size(356, 21);
            cellStyle14.Border = border14;
            this.textBoxCell170.Style = cellStyle14;
            this.textBoxCell170.TabIndex = 635;
            this.textBoxCell170.Value = "Self-employed SEP, SIMPLE, and qualified plans   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell171
            this.textBoxCell171.Location = new System.Drawing.Point(124, 1035);
            this.textBoxCell171.Name = "textBoxCell171";
            this.textBoxCell171.ReadOnly = true;
            this.textBoxCell171.Selectable = false;
            this.textBoxCell171.Size = new System.Drawing.Size(18, 21);
            cellStyle15.Border = border15;
            cellStyle15.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell171.Style = cellStyle15;
            this.textBoxCell171.TabIndex = 636;
            this.textBoxCell171.Value = "29";
            //textBoxCell172
            this.textBoxCell172.Location = new System.Drawing.Point(156, 1035);
            this.textBoxCell172.Name = "textBoxCell172";
            this.textBoxCell172.ReadOnly = true;
            this.textBoxCell172.Selectable = false;
            this.textBoxCell172.Size = new System.Drawing.Size(356, 21);
            cellStyle16.Border = border16;
            this.textBoxCell172.Style = cellStyle16;
            this.textBoxCell172.TabIndex = 637;
            this.textBoxCell172.Value = "Self-employed health insurance deduction   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell176
            this.textBoxCell176.Location = new System.Drawing.Point(124, 1056);
            this.textBoxCell176.Name = "textBoxCell176";
            this.textBoxCell176.ReadOnly = true;
            this.textBoxCell176.Selectable = false;
            this.textBoxCell176.Size = new System.Drawing.Size(18, 21);
            cellStyle17.Border = border17;
            cellStyle17.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell176.Style = cellStyle17;
            this.textBoxCell176.TabIndex = 639;
            this.textBoxCell176.Value = "30";
            //textBoxCell177
            this.textBoxCell177.Location = new System.Drawing.Point(156, 1056);
            this.textBoxCell177.Name = "textBoxCell177";
            this.textBoxCell177.ReadOnly = true;
            this.textBoxCell177.Selectable = false;
            this.textBoxCell177.Size = new System.Drawing.Size(356, 21);
            cellStyle18.Border = border18;
            this.textBoxCell177.Style = cellStyle18;
            this.textBoxCell177.TabIndex = 640;
            this.textBoxCell177.Value = "Penalty on early withdrawal of savings   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell179
            this.textBoxCell179.Location = new System.Drawing.Point(124, 1077);
            this.textBoxCell179.Name = "textBoxCell179";
            this.textBoxCell179.ReadOnly = true;
            this.textBoxCell179.Selectable = false;
            this.textBoxCell179.Size = new System.Drawing.Size(18, 21);
            cellStyle19.Border = border19;
            cellStyle19.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell179.Style = cellStyle19;
            this.textBoxCell179.TabIndex = 642;
            this.textBoxCell179.Value = "31";
            //textBoxCell180
            this.textBoxCell180.Location = new System.Drawing.Point(156, 1077);
            this.textBoxCell180.Name = "textBoxCell180";
            this.textBoxCell180.ReadOnly = true;
            this.textBoxCell180.Selectable = false;
            this.textBoxCell180.Size = new System.Drawing.Size(198, 21);
            cellStyle20.Border = border20;
            this.textBoxCell180.Style = cellStyle20;
            this.textBoxCell180.TabIndex = 643;
            this.textBoxCell180.Value = "Alimony paid   b  Recipient\'s SSN";
            //textBoxCell181
            this.textBoxCell181.Location = new System.Drawing.Point(124, 1098);
            this.textBoxCell181.Name = "textBoxCell181";
            this.textBoxCell181.ReadOnly = true;
            this.textBoxCell181.Selectable = false;
            this.textBoxCell181.Size = new System.Drawing.Size(18, 21);
            cellStyle21.Border = border21;
            cellStyle21.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell181.Style = cellStyle21;
            this.textBoxCell181.TabIndex = 644;
            this.textBoxCell181.Value = "32";
            //textBoxCell184
            this.textBoxCell184.Location = new System.Drawing.Point(156, 1098);
            this.textBoxCell184.Name = "textBoxCell184";
            this.textBoxCell184.ReadOnly = true;
            this.textBoxCell184.Selectable = false;
            this.textBoxCell184.Size = new System.Drawing.Size(356, 21);
            cellStyle22.Border = border22;
            this.textBoxCell184.Style = cellStyle22;
            this.textBoxCell184.TabIndex = 645;
            this.textBoxCell184.Value = "IRA deduction   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell185
            this.textBoxCell185.Location = new System.Drawing.Point(124, 1119);
            this.textBoxCell185.Name = "textBoxCell185";
            this.textBoxCell185.ReadOnly = true;
            this.textBoxCell185.Selectable = false;
            this.textBoxCell185.Size = new System.Drawing.Size(18, 21);
            cellStyle23.Border = border23;
            cellStyle23.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight;
            this.textBoxCell185.Style = cellStyle23;
            this.textBoxCell185.TabIndex = 646;
            this.textBoxCell185.Value = "33";
            //textBoxCell193
            this.textBoxCell193.Location = new System.Drawing.Point(156, 1119);
            this.textBoxCell193.Name = "textBoxCell193";
            this.textBoxCell193.ReadOnly = true;
            this.textBoxCell193.Selectable = false;
            this.textBoxCell193.Size = new System.Drawing.Size(356, 21);
            cellStyle24.Border = border24;
            this.textBoxCell193.Style = cellStyle24;
            this.textBoxCell193.TabIndex = 647;
            this.textBoxCell193.Value = "Student loan interest deduction   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell202
            this.textBoxCell202.Location = new System.Drawing.Point(124, 1140);
            this.textBoxCell202.Name = "textBoxCell202";
            this.textBoxCell202.ReadOnly = true;
            this.textBoxCell202.Selectable = false;
            this.textBoxCell202.Size = new System.Drawing.Size(18, 21);
            cellStyle25.Border = border25;
            cellStyle25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.textBoxCell202.Style = cellStyle25;
            this.textBoxCell202.TabIndex = 649;
            this.textBoxCell202.Value = "34";
            //textBoxCell203
            this.textBoxCell203.Location = new System.Drawing.Point(156, 1140);
            this.textBoxCell203.Name = "textBoxCell203";
            this.textBoxCell203.ReadOnly = true;
            this.textBoxCell203.Selectable = false;
            this.textBoxCell203.Size = new System.Drawing.Size(356, 21);
            cellStyle26.Border = border26;
            this.textBoxCell203.Style = cellStyle26;
            this.textBoxCell203.TabIndex = 650;
            this.textBoxCell203.Value = "Tuition and fees. Attach Form 8917   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell205
            this.textBoxCell205.Location = new System.Drawing.Point(124, 1161);
            this.textBoxCell205.Name = "textBoxCell205";
            this.textBoxCell205.ReadOnly = true;
            this.textBoxCell205.Selectable = false;
            this.textBoxCell205.Size = new System.Drawing.Size(18, 21);
            cellStyle27.Border = border27;
            cellStyle27.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.textBoxCell205.Style = cellStyle27;
            this.textBoxCell205.TabIndex = 652;
            this.textBoxCell205.Value = "35";
            //textBoxCell206
            this.textBoxCell206.Location = new System.Drawing.Point(156, 1161);
            this.textBoxCell206.Name = "textBoxCell206";
            this.textBoxCell206.ReadOnly = true;
            this.textBoxCell206.Selectable = false;
            this.textBoxCell206.Size = new System.Drawing.Size(356, 21);
            cellStyle28.Border = border28;
            this.textBoxCell206.Style = cellStyle28;
            this.textBoxCell206.TabIndex = 653;
            this.textBoxCell206.Value = "Domestic production activities deduction. Attach Form 8903";
            //textBoxCell207
            this.textBoxCell207.Location = new System.Drawing.Point(124, 1182);
            this.textBoxCell207.Name = "textBoxCell207";
            this.textBoxCell207.ReadOnly = true;
            this.textBoxCell207.Size = new System.Drawing.Size(18, 21);
            cellStyle29.Border = border29;
            cellStyle29.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.textBoxCell207.Style = cellStyle29;
            this.textBoxCell207.TabIndex = 654;
            this.textBoxCell207.Value = "36";
            //textBoxCell208
            this.textBoxCell208.Location = new System.Drawing.Point(156, 1182);
            this.textBoxCell208.Name = "textBoxCell208";
            this.textBoxCell208.ReadOnly = true;
            this.textBoxCell208.Selectable = false;
            this.textBoxCell208.Size = new System.Drawing.Size(541, 21);
            cellStyle30.Border = border30;
            this.textBoxCell208.Style = cellStyle30;
            this.textBoxCell208.TabIndex = 655;
            this.textBoxCell208.Value = "Add lines 23 through 31a and 32 through 35   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .";
            //textBoxCell211
            this.textBoxCell211.Location = new System.Drawing.Point(124, 1203);
            this.textBoxCell211.Name = "textBoxCell211";
            this.textBoxCell211.ReadOnly = true;
            this.textBoxCell211.Size = new System.Drawing.Size(18, 21);
            border31.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.SingleLine, System.Drawing.Color.Black);
            cellStyle31.Border = border31;
            cellStyle31.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.textBoxCell211.Style = cellStyle31;
            this.textBoxCell211.TabIndex = 656;
            this.textBoxCell211.Value = "37";
            //textBoxCell212
            this.textBoxCell212.Location = new System.Drawing.Point(156, 1203);
            this.textBoxCell212.Name = "textBoxCell212";
            this.textBoxCell212.ReadOnly = true;
            this.textBoxCell212.Selectable = false;
            this.textBoxCell212.Size = new System.Drawing.Size(198, 21);
            border32.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.SingleLine, System.Drawing.Color.Black);
            cellStyle32.Border = border32;
            this.textBoxCell212.Style = cellStyle32;
            this.textBoxCell212.TabIndex = 657;
            this.textBoxCell212.Value = "Substract line 36 from line 22. This is your";
            //textBoxCell215
            this.textBoxCell215.Location = new System.Drawing.Point(551, 888);
            this.textBoxCell215.Name = "textBoxCell215";
            this.textBoxCell215.Size = new System.Drawing.Size(82, 21);
            border33.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DoubleLine, System.Drawing.Color.Black);
            cellStyle33.Border = border33;
            this.textBoxCell215.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        cellStyle33});
            this.textBoxCell215.TabIndex = 660;
            //textBoxCell216
            this.textBoxCell216.Location = new System.Drawing.Point(697, 888);
            this.textBoxCell216.Name = "textBoxCell216";
            this.textBoxCell216.ReadOnly = true;
            this.textBoxCell216.Size = new System.Drawing.Size(23, 294);
            border34.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DoubleLine, System.Drawing.Color.Black);
            cellStyle34.Border = border34;
            this.textBoxCell216.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle2"),
                        cellStyle34});
            this.textBoxCell216.TabIndex = 661;
            //textBoxCell217
            this.textBoxCell217.Location = new System.Drawing.Point(720, 888);
            this.textBoxCell217.Name = "textBoxCell217";
            this.textBoxCell217.ReadOnly = true;
            this.textBoxCell217.Selectable = false;
            this.textBoxCell217.Size = new System.Drawing.Size(140, 315);
            border35.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DoubleLine, System.Drawing.Color.Black);
            cellStyle35.Border = border35;
            this.textBoxCell217.Style = cellStyle35;
            this.textBoxCell217.TabIndex = 662;
            //textBoxCell220
            this.textBoxCell220.Location = new System.Drawing.Point(551, 909);
            this.textBoxCell220.Name = "textBoxCell220";
            this.textBoxCell220.Size = new System.Drawing.Size(82, 42);
            border36.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border36.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border36.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border36.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            cellStyle36.Border = border36;
            this.textBoxCell220.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        cellStyle36});
            this.textBoxCell220.TabIndex = 663;
            //textBoxCell229
            this.textBoxCell229.Location = new System.Drawing.Point(512, 972);
            this.textBoxCell229.Name = "textBoxCell229";
            this.textBoxCell229.ReadOnly = true;
            this.textBoxCell229.Selectable = false;
            this.textBoxCell229.Size = new System.Drawing.Size(39, 21);
            border37.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border37.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border37.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border37.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            cellStyle37.Border = border37;
            cellStyle37.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell229.Style = cellStyle37;
            this.textBoxCell229.TabIndex = 670;
            this.textBoxCell229.Value = "26";
            //textBoxCell253
            this.textBoxCell253.Location = new System.Drawing.Point(512, 1098);
            this.textBoxCell253.Name = "textBoxCell253";
            this.textBoxCell253.ReadOnly = true;
            this.textBoxCell253.Selectable = false;
            this.textBoxCell253.Size = new System.Drawing.Size(39, 21);
            border38.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border38.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border38.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border38.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            cellStyle38.Border = border38;
            cellStyle38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell253.Style = cellStyle38;
            this.textBoxCell253.TabIndex = 685;
            this.textBoxCell253.Value = "32";
            //textBoxCell255
            this.textBoxCell255.Location = new System.Drawing.Point(551, 1098);
            this.textBoxCell255.Name = "textBoxCell255";
            this.textBoxCell255.Size = new System.Drawing.Size(82, 21);
            border39.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border39.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border39.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border39.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            cellStyle39.Border = border39;
            this.textBoxCell255.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        cellStyle39});
            this.textBoxCell255.TabIndex = 687;
            //textBoxCell260
            this.textBoxCell260.Location = new System.Drawing.Point(512, 1119);
            this.textBoxCell260.Name = "textBoxCell260";
            this.textBoxCell260.ReadOnly = true;
            this.textBoxCell260.Selectable = false;
            this.textBoxCell260.Size = new System.Drawing.Size(39, 21);
            border40.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border40.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border40.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border40.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            cellStyle40.Border = border40;
            cellStyle40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle40.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell260.Style = cellStyle40;
            this.textBoxCell260.TabIndex = 692;
            this.textBoxCell260.Value = "33";
            //textBoxCell262
            this.textBoxCell262.Location = new System.Drawing.Point(551, 1119);
            this.textBoxCell262.Name = "textBoxCell262";
            this.textBoxCell262.Size = new System.Drawing.Size(82, 21);
            border41.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border41.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border41.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border41.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            cellStyle41.Border = border41;
            this.textBoxCell262.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        cellStyle41});
            this.textBoxCell262.TabIndex = 694;
            //textBoxCell269
            this.textBoxCell269.Location = new System.Drawing.Point(697, 1182);
            this.textBoxCell269.Name = "textBoxCell269";
            this.textBoxCell269.ReadOnly = true;
            this.textBoxCell269.Size = new System.Drawing.Size(23, 21);
            border42.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border42.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border42.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border42.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            cellStyle42.Border = border42;
            cellStyle42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.textBoxCell269.Style = cellStyle42;
            this.textBoxCell269.TabIndex = 701;
            this.textBoxCell269.Value = "36";
            //textBoxCell276
            this.textBoxCell276.Location = new System.Drawing.Point(697, 1203);
            this.textBoxCell276.Name = "textBoxCell276";
            this.textBoxCell276.ReadOnly = true;
            this.textBoxCell276.Size = new System.Drawing.Size(23, 21);
            border43.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.SingleLine, System.Drawing.Color.Black);
            border43.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border43.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border43.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            cellStyle43.Border = border43;
            cellStyle43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.textBoxCell276.Style = cellStyle43;
            this.textBoxCell276.TabIndex = 708;
            this.textBoxCell276.Value = "37";
            //textBoxCell277
            this.textBoxCell277.Location = new System.Drawing.Point(720, 1203);
            this.textBoxCell277.Name = "textBoxCell277";
            this.textBoxCell277.Size = new System.Drawing.Size(140, 21);
            border44.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.SingleLine, System.Drawing.Color.Black);
            border44.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border44.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.None, System.Drawing.Color.Black);
            border44.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.SingleLine, System.Drawing.Color.Black);
            cellStyle44.Border = border44;
            this.textBoxCell277.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] {
                        new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"),
                        cellStyle44});
            this.textBoxCell277.TabIndex = 709;
            //textBoxCell285
            this.textBoxCell285.Location = new System.Drawing.Point(142, 888);
            this.textBoxCell285.Name = "textBoxCell285";
            this.textBoxCell285.ReadOnly = true;
            this.textBoxCell285.Selectable = false;
            this.textBoxCell285.Size = new System.Drawing.Size(14, 21);
            border45.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.DoubleLine, System.Drawing.Color.Black);
            cellStyle45.Border = border45;
            cellStyle45.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle45.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            this.textBoxCell285.Style = cellStyle45;
            this.textBoxCell285.TabIndex = 717;
            //textBoxCell286
            this.textBoxCell286.Location = new System.Drawing.Point(142, 909);
            this.textBoxCell286.Name = "textBoxCell286";
            this.textBoxCell286.ReadOnly = true;
            this.textBoxCell286.Selectable = false;
            this.textBoxCell286.Size = new System.Drawing.Size(14, 21);
            cellStyle46.Border = border46;
            cellStyle46.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle46.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            this.textBoxCell286.Style = cellStyle46;
            this.textBoxCell286.TabIndex = 718;
            //textBoxCell287
            this.textBoxCell287.Location = new System.Drawing.Point(142, 930);
        }
    }
}
