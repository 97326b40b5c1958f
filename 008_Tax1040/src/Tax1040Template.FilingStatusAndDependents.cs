/*
 * Sets position, size, borders and fonts for the exemption and dependents cells.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Tax1040
{
    public sealed partial class Tax1040Template : GrapeCity.Win.MultiRow.Template
    {
        /// <summary>
        /// Text boxes combine the named style newCellStyle1 with a per-cell border style.
        /// </summary>
        private void InitializeComponentPart5()
        {
            GrapeCity.Win.MultiRow.CellStyle cellStyle106 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border185 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle107 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border186 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle108 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border187 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle109 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border188 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle110 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border189 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle111 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border190 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle112 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border191 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle113 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border192 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle114 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border193 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle115 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border194 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle116 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border195 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle117 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border196 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle118 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border197 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle119 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border198 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle120 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border199 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle121 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border200 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle122 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border201 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle123 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border202 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle124 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border203 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle125 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border204 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle126 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border205 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle127 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border206 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle128 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border207 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle129 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border208 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle130 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border209 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle131 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border210 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle132 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border211 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle133 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border212 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle134 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border213 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle135 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border214 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle136 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border215 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle137 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border216 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle138 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border217 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle139 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border218 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle140 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border219 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle141 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border220 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle142 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border221 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle143 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border222 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle144 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border223 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle145 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border224 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle146 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border225 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle147 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border226 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle148 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border227 = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle149 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border border228 = new GrapeCity.Win.MultiRow.Border();

            border185.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle106.Border = border185;
            this.labelCell50.Style = cellStyle106;
            this.labelCell50.TabIndex = 148;
            this.labelCell50.Value = "Qualifying widow(er) with dependent child";
            // 
            // labelCell15
            // 
            this.labelCell15.Location = new System.Drawing.Point(130, 202);
            this.labelCell15.Name = "labelCell15";
            this.labelCell15.ReadOnly = false;
            this.labelCell15.Selectable = false;
            this.labelCell15.Size = new System.Drawing.Size(31, 21);
            border186.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
            cellStyle107.Border = border186;
            cellStyle107.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle107.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell15.Style = cellStyle107;
            this.labelCell15.TabIndex = 149;
            this.labelCell15.Value = "1";
            // 
            // labelCell26
            // 
            this.labelCell26.Location = new System.Drawing.Point(130, 223);
            this.labelCell26.Name = "labelCell26";
            this.labelCell26.ReadOnly = false;
            this.labelCell26.Selectable = false;
            this.labelCell26.Size = new System.Drawing.Size(31, 21);
            cellStyle108.Border = border187;
            cellStyle108.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle108.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell26.Style = cellStyle108;
            this.labelCell26.TabIndex = 150;
            this.labelCell26.Value = "2";
            // 
            // labelCell41
            // 
            this.labelCell41.Location = new System.Drawing.Point(130, 244);
            this.labelCell41.Name = "labelCell41";
            this.labelCell41.ReadOnly = false;
            this.labelCell41.Selectable = false;
            this.labelCell41.Size = new System.Drawing.Size(31, 21);
            cellStyle109.Border = border188;
            cellStyle109.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle109.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell41.Style = cellStyle109;
            this.labelCell41.TabIndex = 151;
            this.labelCell41.Value = "3";
            // 
            // labelCell43
            // 
            this.labelCell43.Location = new System.Drawing.Point(130, 265);
            this.labelCell43.Name = "labelCell43";
            this.labelCell43.ReadOnly = false;
            this.labelCell43.Selectable = false;
            this.labelCell43.Size = new System.Drawing.Size(31, 21);
            border189.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle110.Border = border189;
            cellStyle110.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.labelCell43.Style = cellStyle110;
            this.labelCell43.TabIndex = 152;
            // 
            // labelCell44
            // 
            this.labelCell44.Location = new System.Drawing.Point(540, 202);
            this.labelCell44.Name = "labelCell44";
            this.labelCell44.ReadOnly = false;
            this.labelCell44.Selectable = false;
            this.labelCell44.Size = new System.Drawing.Size(23, 63);
            border190.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
            cellStyle111.Border = border190;
            cellStyle111.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle111.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter;
            this.labelCell44.Style = cellStyle111;
            this.labelCell44.TabIndex = 153;
            this.labelCell44.Value = "4";
            // 
            // labelCell48
            // 
            this.labelCell48.Location = new System.Drawing.Point(540, 265);
            this.labelCell48.Name = "labelCell48";
            this.labelCell48.ReadOnly = false;
            this.labelCell48.Selectable = false;
            this.labelCell48.Size = new System.Drawing.Size(23, 21);
            border191.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle112.Border = border191;
            cellStyle112.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle112.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell48.Style = cellStyle112;
            this.labelCell48.TabIndex = 156;
            this.labelCell48.Value = "5";
            // 
            // labelCell16
            // 
            this.labelCell16.Location = new System.Drawing.Point(0, 286);
            this.labelCell16.Name = "labelCell16";
            this.labelCell16.ReadOnly = false;
            this.labelCell16.Selectable = false;
            this.labelCell16.Size = new System.Drawing.Size(132, 118);
            border192.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
            cellStyle113.Border = border192;
            cellStyle113.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F);
            cellStyle113.Padding = new System.Windows.Forms.Padding(0, 15, 0, 0);
            cellStyle113.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft;
            this.labelCell16.Style = cellStyle113;
            this.labelCell16.TabIndex = 157;
            this.labelCell16.Value = "Exemptions";
            // 
            // labelCell37
            // 
            this.labelCell37.Location = new System.Drawing.Point(132, 286);
            this.labelCell37.Name = "labelCell37";
            this.labelCell37.ReadOnly = false;
            this.labelCell37.Selectable = false;
            this.labelCell37.Size = new System.Drawing.Size(15, 24);
            border193.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
            cellStyle114.Border = border193;
            cellStyle114.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle114.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell37.Style = cellStyle114;
            this.labelCell37.TabIndex = 158;
            this.labelCell37.Value = "6";
            // 
            // labelCell40
            // 
            this.labelCell40.Location = new System.Drawing.Point(147, 286);
            this.labelCell40.Name = "labelCell40";
            this.labelCell40.ReadOnly = false;
            this.labelCell40.Selectable = false;
            this.labelCell40.Size = new System.Drawing.Size(15, 24);
            border194.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
            cellStyle115.Border = border194;
            cellStyle115.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle115.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell40.Style = cellStyle115;
            this.labelCell40.TabIndex = 159;
            this.labelCell40.Value = "a";
            // 
            // labelCell46
            // 
            this.labelCell46.Location = new System.Drawing.Point(147, 310);
            this.labelCell46.Name = "labelCell46";
            this.labelCell46.ReadOnly = false;
            this.labelCell46.Selectable = false;
            this.labelCell46.Size = new System.Drawing.Size(15, 24);
            border195.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle116.Border = border195;
            cellStyle116.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle116.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell46.Style = cellStyle116;
            this.labelCell46.TabIndex = 162;
            this.labelCell46.Value = "b";
            // 
            // labelCell51
            // 
            this.labelCell51.Location = new System.Drawing.Point(147, 334);
            this.labelCell51.Name = "labelCell51";
            this.labelCell51.ReadOnly = false;
            this.labelCell51.Selectable = false;
            this.labelCell51.Size = new System.Drawing.Size(15, 18);
            cellStyle117.Border = border196;
            cellStyle117.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            cellStyle117.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell51.Style = cellStyle117;
            this.labelCell51.TabIndex = 165;
            this.labelCell51.Value = "c";
            // 
            // checkBoxCell7
            // 
            this.checkBoxCell7.Location = new System.Drawing.Point(162, 286);
            this.checkBoxCell7.Name = "checkBoxCell7";
            this.checkBoxCell7.Size = new System.Drawing.Size(583, 24);
            border197.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
            cellStyle118.Border = border197;
            this.checkBoxCell7.Style = cellStyle118;
            this.checkBoxCell7.TabIndex = 166;
            this.checkBoxCell7.Text = "Yourself. If someone can claim you as a dependent, do not check box 6a . . . ";
            // 
            // checkBoxCell8
            // 
            this.checkBoxCell8.Location = new System.Drawing.Point(162, 310);
            this.checkBoxCell8.Name = "checkBoxCell8";
            this.checkBoxCell8.Size = new System.Drawing.Size(583, 24);
            border198.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle119.Border = border198;
            this.checkBoxCell8.Style = cellStyle119;
            this.checkBoxCell8.TabIndex = 167;
            this.checkBoxCell8.Text = "Spouse .  .   .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  .  . .  .  .  .  .  . .  .  .  .  .  . .  .  .  .  .  .";
            // 
            // labelCell54
            // 
            this.labelCell54.Location = new System.Drawing.Point(162, 334);
            this.labelCell54.Name = "labelCell54";
            this.labelCell54.ReadOnly = false;
            this.labelCell54.Selectable = false;
            this.labelCell54.Size = new System.Drawing.Size(155, 32);
            border199.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle120.Border = border199;
            cellStyle120.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold);
            cellStyle120.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft;
            this.labelCell54.Style = cellStyle120;
            this.labelCell54.TabIndex = 168;
            this.labelCell54.Value = "Dependents:";
            // 
            // labelCell60
            // 
            this.labelCell60.Location = new System.Drawing.Point(317, 334);
            this.labelCell60.Name = "labelCell60";
            this.labelCell60.ReadOnly = false;
            this.labelCell60.Selectable = false;
            this.labelCell60.Size = new System.Drawing.Size(135, 46);
            border200.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border200.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle121.Border = border200;
            cellStyle121.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            cellStyle121.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle121.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter;
            this.labelCell60.Style = cellStyle121;
            this.labelCell60.TabIndex = 174;
            this.labelCell60.Value = "      (2) Dependent\'s social security number";
            // 
            // labelCell67
            // 
            this.labelCell67.Location = new System.Drawing.Point(634, 334);
            this.labelCell67.Name = "labelCell67";
            this.labelCell67.ReadOnly = false;
            this.labelCell67.Selectable = false;
            this.labelCell67.Size = new System.Drawing.Size(111, 18);
            cellStyle122.Border = border201;
            this.labelCell67.Style = cellStyle122;
            this.labelCell67.TabIndex = 180;
            this.labelCell67.Value = "if child under age 17";
            // 
            // labelCell71
            // 
            this.labelCell71.Location = new System.Drawing.Point(452, 334);
            this.labelCell71.Name = "labelCell71";
            this.labelCell71.ReadOnly = false;
            this.labelCell71.Selectable = false;
            this.labelCell71.Size = new System.Drawing.Size(133, 46);
            border202.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border202.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle123.Border = border202;
            cellStyle123.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle123.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter;
            this.labelCell71.Style = cellStyle123;
            this.labelCell71.TabIndex = 183;
            this.labelCell71.Value = "     (3)Dependent\'s relationship to you";
            // 
            // labelCell73
            // 
            this.labelCell73.Location = new System.Drawing.Point(745, 286);
            this.labelCell73.Name = "labelCell73";
            this.labelCell73.ReadOnly = false;
            this.labelCell73.Selectable = false;
            this.labelCell73.Size = new System.Drawing.Size(21, 48);
            border203.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black);
            cellStyle124.Border = border203;
            cellStyle124.Font = new System.Drawing.Font("Microsoft Sans Serif", 24F);
            this.labelCell73.Style = cellStyle124;
            this.labelCell73.TabIndex = 184;
            this.labelCell73.Value = "}";
            // 
            // labelCell75
            // 
            this.labelCell75.Location = new System.Drawing.Point(745, 334);
            this.labelCell75.Name = "labelCell75";
            this.labelCell75.ReadOnly = false;
            this.labelCell75.Selectable = false;
            this.labelCell75.Size = new System.Drawing.Size(21, 143);
            cellStyle125.Border = border204;
            this.labelCell75.Style = cellStyle125;
            this.labelCell75.TabIndex = 186;
            // 
            // labelCell57
            // 
            this.labelCell57.Location = new System.Drawing.Point(132, 366);
            this.labelCell57.Name = "labelCell57";
            this.labelCell57.ReadOnly = false;
            this.labelCell57.Selectable = false;
            this.labelCell57.Size = new System.Drawing.Size(185, 14);
            border205.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border205.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle126.Border = border205;
            this.labelCell57.Style = cellStyle126;
            this.labelCell57.TabIndex = 191;
            this.labelCell57.Value = "(1) First name         Last name";
            // 
            // textBoxCell18
            // 
            this.textBoxCell18.Location = new System.Drawing.Point(132, 380);
            this.textBoxCell18.Name = "textBoxCell18";
            this.textBoxCell18.Size = new System.Drawing.Size(185, 24);
            border206.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border206.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle127.Border = border206;
            this.textBoxCell18.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle127 });
            this.textBoxCell18.TabIndex = 198;
            // 
            // textBoxCell19
            // 
            this.textBoxCell19.Location = new System.Drawing.Point(317, 380);
            this.textBoxCell19.Name = "textBoxCell19";
            this.textBoxCell19.Size = new System.Drawing.Size(54, 24);
            border207.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border207.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border207.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black);
            cellStyle128.Border = border207;
            this.textBoxCell19.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle128 });
            this.textBoxCell19.TabIndex = 201;
            // 
            // textBoxCell20
            // 
            this.textBoxCell20.Location = new System.Drawing.Point(371, 380);
            this.textBoxCell20.Name = "textBoxCell20";
            this.textBoxCell20.Size = new System.Drawing.Size(36, 24);
            border208.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border208.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black);
            cellStyle129.Border = border208;
            this.textBoxCell20.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle129 });
            this.textBoxCell20.TabIndex = 202;
            // 
            // textBoxCell21
            // 
            this.textBoxCell21.Location = new System.Drawing.Point(407, 380);
            this.textBoxCell21.Name = "textBoxCell21";
            this.textBoxCell21.Size = new System.Drawing.Size(45, 24);
            border209.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border209.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle130.Border = border209;
            this.textBoxCell21.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle130 });
            this.textBoxCell21.TabIndex = 203;
            // 
            // textBoxCell22
            // 
            this.textBoxCell22.Location = new System.Drawing.Point(452, 380);
            this.textBoxCell22.Name = "textBoxCell22";
            this.textBoxCell22.Size = new System.Drawing.Size(133, 24);
            border210.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border210.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border210.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle131.Border = border210;
            this.textBoxCell22.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle131 });
            this.textBoxCell22.TabIndex = 204;
            // 
            // labelCell82
            // 
            this.labelCell82.Location = new System.Drawing.Point(0, 404);
            this.labelCell82.Name = "labelCell82";
            this.labelCell82.ReadOnly = false;
            this.labelCell82.Selectable = false;
            this.labelCell82.Size = new System.Drawing.Size(132, 49);
            cellStyle132.Border = border211;
            cellStyle132.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F);
            cellStyle132.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            cellStyle132.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft;
            this.labelCell82.Style = cellStyle132;
            this.labelCell82.TabIndex = 207;
            this.labelCell82.Value = "If more than four dependents , see instructions and ";
            // 
            // textBoxCell23
            // 
            this.textBoxCell23.Location = new System.Drawing.Point(132, 404);
            this.textBoxCell23.Name = "textBoxCell23";
            this.textBoxCell23.Size = new System.Drawing.Size(185, 25);
            border212.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border212.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border212.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle133.Border = border212;
            this.textBoxCell23.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle133 });
            this.textBoxCell23.TabIndex = 208;
            // 
            // textBoxCell24
            // 
            this.textBoxCell24.Location = new System.Drawing.Point(317, 404);
            this.textBoxCell24.Name = "textBoxCell24";
            this.textBoxCell24.Size = new System.Drawing.Size(54, 25);
            border213.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border213.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border213.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black);
            border213.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle134.Border = border213;
            this.textBoxCell24.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle134 });
            this.textBoxCell24.TabIndex = 211;
            // 
            // textBoxCell25
            // 
            this.textBoxCell25.Location = new System.Drawing.Point(371, 404);
            this.textBoxCell25.Name = "textBoxCell25";
            this.textBoxCell25.Size = new System.Drawing.Size(36, 25);
            border214.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border214.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black);
            border214.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle135.Border = border214;
            this.textBoxCell25.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle135 });
            this.textBoxCell25.TabIndex = 212;
            // 
            // textBoxCell26
            // 
            this.textBoxCell26.Location = new System.Drawing.Point(407, 404);
            this.textBoxCell26.Name = "textBoxCell26";
            this.textBoxCell26.Size = new System.Drawing.Size(45, 25);
            border215.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border215.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border215.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle136.Border = border215;
            this.textBoxCell26.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle136 });
            this.textBoxCell26.TabIndex = 213;
            // 
            // textBoxCell27
            // 
            this.textBoxCell27.Location = new System.Drawing.Point(452, 404);
            this.textBoxCell27.Name = "textBoxCell27";
            this.textBoxCell27.Size = new System.Drawing.Size(133, 25);
            border216.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border216.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border216.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border216.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle137.Border = border216;
            this.textBoxCell27.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle137 });
            this.textBoxCell27.TabIndex = 214;
            // 
            // textBoxCell28
            // 
            this.textBoxCell28.Location = new System.Drawing.Point(132, 429);
            this.textBoxCell28.Name = "textBoxCell28";
            this.textBoxCell28.Size = new System.Drawing.Size(185, 24);
            border217.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border217.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border217.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle138.Border = border217;
            this.textBoxCell28.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle138 });
            this.textBoxCell28.TabIndex = 218;
            // 
            // textBoxCell29
            // 
            this.textBoxCell29.Location = new System.Drawing.Point(317, 429);
            this.textBoxCell29.Name = "textBoxCell29";
            this.textBoxCell29.Size = new System.Drawing.Size(54, 24);
            border218.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border218.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border218.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black);
            border218.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle139.Border = border218;
            this.textBoxCell29.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle139 });
            this.textBoxCell29.TabIndex = 221;
            // 
            // textBoxCell30
            // 
            this.textBoxCell30.Location = new System.Drawing.Point(371, 429);
            this.textBoxCell30.Name = "textBoxCell30";
            this.textBoxCell30.Size = new System.Drawing.Size(36, 24);
            border219.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border219.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black);
            border219.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle140.Border = border219;
            this.textBoxCell30.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle140 });
            this.textBoxCell30.TabIndex = 222;
            // 
            // textBoxCell31
            // 
            this.textBoxCell31.Location = new System.Drawing.Point(407, 429);
            this.textBoxCell31.Name = "textBoxCell31";
            this.textBoxCell31.Size = new System.Drawing.Size(45, 24);
            border220.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border220.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border220.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle141.Border = border220;
            this.textBoxCell31.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle141 });
            this.textBoxCell31.TabIndex = 223;
            // 
            // textBoxCell32
            // 
            this.textBoxCell32.Location = new System.Drawing.Point(452, 429);
            this.textBoxCell32.Name = "textBoxCell32";
            this.textBoxCell32.Size = new System.Drawing.Size(133, 24);
            border221.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border221.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border221.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border221.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle142.Border = border221;
            this.textBoxCell32.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle142 });
            this.textBoxCell32.TabIndex = 224;
            // 
            // labelCell52
            // 
            this.labelCell52.Location = new System.Drawing.Point(0, 453);
            this.labelCell52.Name = "labelCell52";
            this.labelCell52.ReadOnly = false;
            this.labelCell52.Selectable = false;
            this.labelCell52.Size = new System.Drawing.Size(72, 24);
            cellStyle143.Border = border222;
            cellStyle143.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F);
            cellStyle143.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopLeft;
            this.labelCell52.Style = cellStyle143;
            this.labelCell52.TabIndex = 227;
            this.labelCell52.Value = "check here";
            // 
            // textBoxCell33
            // 
            this.textBoxCell33.Location = new System.Drawing.Point(132, 453);
            this.textBoxCell33.Name = "textBoxCell33";
            this.textBoxCell33.Size = new System.Drawing.Size(185, 24);
            border223.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border223.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border223.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle144.Border = border223;
            this.textBoxCell33.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle144 });
            this.textBoxCell33.TabIndex = 228;
            // 
            // textBoxCell34
            // 
            this.textBoxCell34.Location = new System.Drawing.Point(317, 453);
            this.textBoxCell34.Name = "textBoxCell34";
            this.textBoxCell34.Size = new System.Drawing.Size(54, 24);
            border224.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border224.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border224.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black);
            border224.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle145.Border = border224;
            this.textBoxCell34.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle145 });
            this.textBoxCell34.TabIndex = 231;
            // 
            // textBoxCell35
            // 
            this.textBoxCell35.Location = new System.Drawing.Point(371, 453);
            this.textBoxCell35.Name = "textBoxCell35";
            this.textBoxCell35.Size = new System.Drawing.Size(36, 24);
            border225.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border225.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Black);
            border225.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle146.Border = border225;
            this.textBoxCell35.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle146 });
            this.textBoxCell35.TabIndex = 232;
            // 
            // textBoxCell36
            // 
            this.textBoxCell36.Location = new System.Drawing.Point(407, 453);
            this.textBoxCell36.Name = "textBoxCell36";
            this.textBoxCell36.Size = new System.Drawing.Size(45, 24);
            border226.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border226.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border226.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle147.Border = border226;
            this.textBoxCell36.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle147 });
            this.textBoxCell36.TabIndex = 233;
            // 
            // textBoxCell37
            // 
            this.textBoxCell37.Location = new System.Drawing.Point(452, 453);
            this.textBoxCell37.Name = "textBoxCell37";
            this.textBoxCell37.Size = new System.Drawing.Size(133, 24);
            border227.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border227.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border227.Right = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            border227.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle148.Border = border227;
            this.textBoxCell37.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle148 });
            this.textBoxCell37.TabIndex = 234;
            // 
            // labelCell45
            // 
            this.labelCell45.Location = new System.Drawing.Point(585, 334);
            this.labelCell45.Name = "labelCell45";
            this.labelCell45.ReadOnly = false;
        }
    }
}
