namespace Tax1040
{
    public sealed partial class Tax1040Template : GrapeCity.Win.MultiRow.Template
    {
        #region Component Designer generated code

        /// <summary>
        /// デザイン サポートに必要なメソッドです。このメソッドの内容をコード エディタで
        /// 変更しないでください。
        /// </summary>
        private void InitializeComponentPart18()
        {
            //
            // textBoxCell485
            //
            GrapeCity.Win.MultiRow.Border cellStyle128Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle128Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle128 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle128.Border = cellStyle128Border;
            cellStyle128.Font = cellStyle128Font;
            cellStyle128.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell485.Style = cellStyle128;
            this.textBoxCell485.TabIndex = 2150;
            this.textBoxCell485.Value = "75";
            //
            // textBoxCell486
            //
            this.textBoxCell486.Location = new System.Drawing.Point(141, 2137);
            this.textBoxCell486.Name = "textBoxCell486";
            this.textBoxCell486.Selectable = false;
            this.textBoxCell486.Size = new System.Drawing.Size(19, 21);
            System.Drawing.Font cellStyle129Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle129 = new GrapeCity.Win.MultiRow.CellStyle();
            GrapeCity.Win.MultiRow.Border cellStyle129Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle129.Border = cellStyle129Border;
            cellStyle129.Font = cellStyle129Font;
            this.textBoxCell486.Style = cellStyle129;
            this.textBoxCell486.TabIndex = 2151;
            //
            // textBoxCell487
            //
            this.textBoxCell487.Location = new System.Drawing.Point(160, 2137);
            this.textBoxCell487.Name = "textBoxCell487";
            this.textBoxCell487.Selectable = false;
            this.textBoxCell487.Size = new System.Drawing.Size(537, 21);
            GrapeCity.Win.MultiRow.Border cellStyle130Border = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle130 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle130.Border = cellStyle130Border;
            this.textBoxCell487.Style = cellStyle130;
            this.textBoxCell487.TabIndex = 2152;
            this.textBoxCell487.Value = "Amount of line 73 you want applied to your 2011 estimated tax";
            //
            // textBoxCell556
            //
            this.textBoxCell556.Location = new System.Drawing.Point(720, 2053);
            this.textBoxCell556.Name = "textBoxCell556";
            this.textBoxCell556.Selectable = false;
            this.textBoxCell556.Size = new System.Drawing.Size(140, 21);
            GrapeCity.Win.MultiRow.Border cellStyle131Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle131Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle131Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle131Border.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle131 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle131.Border = cellStyle131Border;
            this.textBoxCell556.Style = cellStyle131;
            this.textBoxCell556.TabIndex = 2201;
            //
            // textBoxCell569
            //
            this.textBoxCell569.Location = new System.Drawing.Point(720, 2074);
            this.textBoxCell569.Name = "textBoxCell569";
            this.textBoxCell569.Selectable = false;
            this.textBoxCell569.Size = new System.Drawing.Size(140, 21);
            GrapeCity.Win.MultiRow.Border cellStyle132Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle132Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle132Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle132 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle132.Border = cellStyle132Border;
            this.textBoxCell569.Style = cellStyle132;
            this.textBoxCell569.TabIndex = 2215;
            //
            // textBoxCell570
            //
            this.textBoxCell570.Location = new System.Drawing.Point(720, 2095);
            this.textBoxCell570.Name = "textBoxCell570";
            this.textBoxCell570.Selectable = false;
            this.textBoxCell570.Size = new System.Drawing.Size(140, 21);
            GrapeCity.Win.MultiRow.Border cellStyle133Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle133Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle133Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle133 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle133.Border = cellStyle133Border;
            this.textBoxCell570.Style = cellStyle133;
            this.textBoxCell570.TabIndex = 2216;
            //
            // textBoxCell571
            //
            this.textBoxCell571.Location = new System.Drawing.Point(720, 2116);
            this.textBoxCell571.Name = "textBoxCell571";
            this.textBoxCell571.Selectable = false;
            this.textBoxCell571.Size = new System.Drawing.Size(140, 21);
            GrapeCity.Win.MultiRow.Border cellStyle134Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle134Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle134Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle134 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle134.Border = cellStyle134Border;
            this.textBoxCell571.Style = cellStyle134;
            this.textBoxCell571.TabIndex = 2217;
            //
            // textBoxCell572
            //
            this.textBoxCell572.Location = new System.Drawing.Point(720, 2137);
            this.textBoxCell572.Name = "textBoxCell572";
            this.textBoxCell572.Selectable = false;
            this.textBoxCell572.Size = new System.Drawing.Size(140, 21);
            GrapeCity.Win.MultiRow.Border cellStyle135Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle135Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle135Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle135 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle135.Border = cellStyle135Border;
            this.textBoxCell572.Style = cellStyle135;
            this.textBoxCell572.TabIndex = 2218;
            //
            // textBoxCell581
            //
            this.textBoxCell581.Location = new System.Drawing.Point(860, 2053);
            this.textBoxCell581.Name = "textBoxCell581";
            this.textBoxCell581.Selectable = false;
            this.textBoxCell581.Size = new System.Drawing.Size(79, 21);
            GrapeCity.Win.MultiRow.Border cellStyle136Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle136Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle136Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle136Border.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle136 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle136.Border = cellStyle136Border;
            this.textBoxCell581.Style = cellStyle136;
            this.textBoxCell581.TabIndex = 2227;
            //
            // textBoxCell582
            //
            this.textBoxCell582.Location = new System.Drawing.Point(860, 2074);
            this.textBoxCell582.Name = "textBoxCell582";
            this.textBoxCell582.Selectable = false;
            this.textBoxCell582.Size = new System.Drawing.Size(79, 21);
            GrapeCity.Win.MultiRow.Border cellStyle137Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle137Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle137Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle137 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle137.Border = cellStyle137Border;
            this.textBoxCell582.Style = cellStyle137;
            this.textBoxCell582.TabIndex = 2228;
            //
            // textBoxCell583
            //
            this.textBoxCell583.Location = new System.Drawing.Point(860, 2095);
            this.textBoxCell583.Name = "textBoxCell583";
            this.textBoxCell583.Selectable = false;
            this.textBoxCell583.Size = new System.Drawing.Size(79, 21);
            GrapeCity.Win.MultiRow.Border cellStyle138Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle138Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle138Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle138 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle138.Border = cellStyle138Border;
            this.textBoxCell583.Style = cellStyle138;
            this.textBoxCell583.TabIndex = 2229;
            //
            // textBoxCell584
            //
            this.textBoxCell584.Location = new System.Drawing.Point(860, 2116);
            this.textBoxCell584.Name = "textBoxCell584";
            this.textBoxCell584.Selectable = false;
            this.textBoxCell584.Size = new System.Drawing.Size(79, 21);
            GrapeCity.Win.MultiRow.Border cellStyle139Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle139Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle139Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle139 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle139.Border = cellStyle139Border;
            this.textBoxCell584.Style = cellStyle139;
            this.textBoxCell584.TabIndex = 2230;
            //
            // textBoxCell585
            //
            this.textBoxCell585.Location = new System.Drawing.Point(860, 2137);
            this.textBoxCell585.Name = "textBoxCell585";
            this.textBoxCell585.Selectable = false;
            this.textBoxCell585.Size = new System.Drawing.Size(79, 21);
            GrapeCity.Win.MultiRow.Border cellStyle140Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle140Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle140Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle140 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle140.Border = cellStyle140Border;
            this.textBoxCell585.Style = cellStyle140;
            this.textBoxCell585.TabIndex = 2231;
            //
            // textBoxCell335
            //
            this.textBoxCell335.Location = new System.Drawing.Point(1, 2095);
            this.textBoxCell335.Name = "textBoxCell335";
            this.textBoxCell335.Selectable = false;
            this.textBoxCell335.Size = new System.Drawing.Size(123, 63);
            GrapeCity.Win.MultiRow.Border cellStyle141Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle141Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            GrapeCity.Win.MultiRow.CellStyle cellStyle141 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle141.Border = cellStyle141Border;
            cellStyle141.Font = cellStyle141Font;
            cellStyle141.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.textBoxCell335.Style = cellStyle141;
            this.textBoxCell335.TabIndex = 2232;
            this.textBoxCell335.Value = "Direct deposit?  See instructions.";
            //
            // textBoxCell350
            //
            this.textBoxCell350.Location = new System.Drawing.Point(511, 1864);
            this.textBoxCell350.Name = "textBoxCell350";
            this.textBoxCell350.Selectable = false;
            this.textBoxCell350.Size = new System.Drawing.Size(40, 21);
            GrapeCity.Win.MultiRow.Border cellStyle142Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle142Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle142Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle142 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle142.Border = cellStyle142Border;
            this.textBoxCell350.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle2"), cellStyle142 });
            this.textBoxCell350.TabIndex = 2233;
            //
            // labelCell103
            //
            this.labelCell103.Location = new System.Drawing.Point(317, 2011);
            this.labelCell103.Name = "labelCell103";
            this.labelCell103.Selectable = false;
            this.labelCell103.Size = new System.Drawing.Size(16, 21);
            GrapeCity.Win.MultiRow.Border cellStyle143Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle143Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            GrapeCity.Win.MultiRow.CellStyle cellStyle143 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle143.Border = cellStyle143Border;
            cellStyle143.Font = cellStyle143Font;
            cellStyle143.ImeMode = System.Windows.Forms.ImeMode.Off;
            this.labelCell103.Style = cellStyle143;
            this.labelCell103.TabIndex = 2236;
            this.labelCell103.Value = "b";
            //
            // checkBoxCell26
            //
            this.checkBoxCell26.Location = new System.Drawing.Point(333, 2011);
            this.checkBoxCell26.Name = "checkBoxCell26";
            this.checkBoxCell26.Size = new System.Drawing.Size(47, 21);
            this.checkBoxCell26.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
            this.checkBoxCell26.TabIndex = 2237;
            this.checkBoxCell26.Text = "8839";
            //
            // labelCell104
            //
            this.labelCell104.Location = new System.Drawing.Point(385, 2011);
            this.labelCell104.Name = "labelCell104";
            this.labelCell104.Selectable = false;
            this.labelCell104.Size = new System.Drawing.Size(16, 21);
            GrapeCity.Win.MultiRow.Border cellStyle144Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle144Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            GrapeCity.Win.MultiRow.CellStyle cellStyle144 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle144.Border = cellStyle144Border;
            cellStyle144.Font = cellStyle144Font;
            cellStyle144.ImeMode = System.Windows.Forms.ImeMode.Off;
            this.labelCell104.Style = cellStyle144;
            this.labelCell104.TabIndex = 2238;
            this.labelCell104.Value = "c";
            //
            // checkBoxCell27
            //
            this.checkBoxCell27.Location = new System.Drawing.Point(401, 2011);
            this.checkBoxCell27.Name = "checkBoxCell27";
            this.checkBoxCell27.Size = new System.Drawing.Size(51, 21);
            this.checkBoxCell27.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
            this.checkBoxCell27.TabIndex = 2239;
            this.checkBoxCell27.Text = "8801";
            //
            // labelCell106
            //
            this.labelCell106.Location = new System.Drawing.Point(452, 2011);
            this.labelCell106.Name = "labelCell106";
            this.labelCell106.Selectable = false;
            this.labelCell106.Size = new System.Drawing.Size(16, 21);
            GrapeCity.Win.MultiRow.Border cellStyle145Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle145Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            GrapeCity.Win.MultiRow.CellStyle cellStyle145 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle145.Border = cellStyle145Border;
            cellStyle145.Font = cellStyle145Font;
            cellStyle145.ImeMode = System.Windows.Forms.ImeMode.Off;
            this.labelCell106.Style = cellStyle145;
            this.labelCell106.TabIndex = 2240;
            this.labelCell106.Value = "d";
            //
            // checkBoxCell28
            //
            this.checkBoxCell28.Location = new System.Drawing.Point(462, 2011);
            this.checkBoxCell28.Name = "checkBoxCell28";
            this.checkBoxCell28.Size = new System.Drawing.Size(49, 21);
            this.checkBoxCell28.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
            this.checkBoxCell28.TabIndex = 2241;
            this.checkBoxCell28.Text = "8885";
            //
            // maskedTextBoxCell1
            //
            this.maskedTextBoxCell1.Location = new System.Drawing.Point(254, 2095);
            this.maskedTextBoxCell1.Mask = "000000000";
            this.maskedTextBoxCell1.Name = "maskedTextBoxCell1";
            this.maskedTextBoxCell1.Size = new System.Drawing.Size(185, 21);
            GrapeCity.Win.MultiRow.Border cellStyle146Border = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle146 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle146.Border = cellStyle146Border;
            cellStyle146.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F);
            cellStyle146.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomCenter;
            this.maskedTextBoxCell1.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle146 });
            this.maskedTextBoxCell1.TabIndex = 2242;
            //
            // maskedTextBoxCell2
            //
            this.maskedTextBoxCell2.Location = new System.Drawing.Point(254, 2116);
            this.maskedTextBoxCell2.Mask = "00000000000000000";
            this.maskedTextBoxCell2.Name = "maskedTextBoxCell2";
            this.maskedTextBoxCell2.Selectable = true;
            this.maskedTextBoxCell2.Size = new System.Drawing.Size(443, 21);
            GrapeCity.Win.MultiRow.Border cellStyle147Border = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle147 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle147.Border = cellStyle147Border;
            cellStyle147.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F);
            cellStyle147.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomCenter;
            this.maskedTextBoxCell2.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle147 });
            this.maskedTextBoxCell2.TabIndex = 2243;
            //
            // checkBoxCell29
            //
            this.checkBoxCell29.Location = new System.Drawing.Point(532, 2095);
            this.checkBoxCell29.Name = "checkBoxCell29";
            this.checkBoxCell29.Size = new System.Drawing.Size(60, 21);
            this.checkBoxCell29.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
            this.checkBoxCell29.TabIndex = 2244;
            this.checkBoxCell29.Text = "Checking";
            //
            // checkBoxCell30
            //
            this.checkBoxCell30.Location = new System.Drawing.Point(618, 2095);
            this.checkBoxCell30.Name = "checkBoxCell30";
            this.checkBoxCell30.Size = new System.Drawing.Size(78, 21);
            this.checkBoxCell30.Style = new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1");
            this.checkBoxCell30.TabIndex = 2245;
            this.checkBoxCell30.Text = "Savings";
            //
            // labelCell110
            //
            this.labelCell110.Location = new System.Drawing.Point(462, 2095);
            this.labelCell110.Name = "labelCell110";
            this.labelCell110.ReadOnly = false;
            this.labelCell110.Selectable = false;
            this.labelCell110.Size = new System.Drawing.Size(10, 21);
            System.Drawing.Font cellStyle148Font = new System.Drawing.Font("Webdings", 9.75F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle148 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle148.Font = cellStyle148Font;
            cellStyle148.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell110.Style = cellStyle148;
            this.labelCell110.TabIndex = 2246;
            this.labelCell110.Value = "\uF034";
            //
            // labelCell111
            //
            this.labelCell111.Location = new System.Drawing.Point(472, 2095);
            this.labelCell111.Name = "labelCell111";
            this.labelCell111.Selectable = false;
            this.labelCell111.Size = new System.Drawing.Size(12, 21);
            GrapeCity.Win.MultiRow.Border cellStyle149Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle149Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            GrapeCity.Win.MultiRow.CellStyle cellStyle149 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle149.Border = cellStyle149Border;
            cellStyle149.Font = cellStyle149Font;
            cellStyle149.ImeMode = System.Windows.Forms.ImeMode.Off;
            this.labelCell111.Style = cellStyle149;
            this.labelCell111.TabIndex = 2247;
            this.labelCell111.Value = "c";
            //
            // labelCell112
            //
            this.labelCell112.Location = new System.Drawing.Point(484, 2095);
            this.labelCell112.Name = "labelCell112";
            this.labelCell112.Selectable = false;
            this.labelCell112.Size = new System.Drawing.Size(35, 21);
            GrapeCity.Win.MultiRow.Border cellStyle150Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle150Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            GrapeCity.Win.MultiRow.CellStyle cellStyle150 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle150.Border = cellStyle150Border;
            cellStyle150.Font = cellStyle150Font;
            cellStyle150.ImeMode = System.Windows.Forms.ImeMode.Off;
            this.labelCell112.Style = cellStyle150;
            this.labelCell112.TabIndex = 2248;
            this.labelCell112.Value = " Type:";
            //
            // labelCell113
            //
            this.labelCell113.Location = new System.Drawing.Point(131, 2116);
            this.labelCell113.Name = "labelCell113";
            this.labelCell113.ReadOnly = false;
            this.labelCell113.Selectable = false;
            this.labelCell113.Size = new System.Drawing.Size(10, 21);
            GrapeCity.Win.MultiRow.Border cellStyle151Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle151Font = new System.Drawing.Font("Webdings", 9.75F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle151 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle151.Border = cellStyle151Border;
            cellStyle151.Font = cellStyle151Font;
            cellStyle151.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell113.Style = cellStyle151;
            this.labelCell113.TabIndex = 2249;
            this.labelCell113.Value = "\uF034";
            //
            // labelCell116
            //
            this.labelCell116.Location = new System.Drawing.Point(131, 2095);
            this.labelCell116.Name = "labelCell116";
            this.labelCell116.ReadOnly = false;
            this.labelCell116.Selectable = false;
            this.labelCell116.Size = new System.Drawing.Size(10, 21);
            GrapeCity.Win.MultiRow.Border cellStyle152Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle152Font = new System.Drawing.Font("Webdings", 9.75F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle152 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle152.Border = cellStyle152Border;
            cellStyle152.Font = cellStyle152Font;
            cellStyle152.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell116.Style = cellStyle152;
            this.labelCell116.TabIndex = 2250;
            this.labelCell116.Value = "\uF034";
            //
            // textBoxCell353
            //
            this.textBoxCell353.Location = new System.Drawing.Point(697, 2053);
            this.textBoxCell353.Name = "textBoxCell353";
            this.textBoxCell353.Selectable = false;
            this.textBoxCell353.Size = new System.Drawing.Size(23, 21);
            GrapeCity.Win.MultiRow.Border cellStyle153Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle153Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle153Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle153Border.Top = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thick, System.Drawing.Color.Black);
            System.Drawing.Font cellStyle153Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle153 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle153.Border = cellStyle153Border;
            cellStyle153.Font = cellStyle153Font;
            cellStyle153.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell353.Style = cellStyle153;
            this.textBoxCell353.TabIndex = 2251;
            this.textBoxCell353.Value = "73";
            //
            // textBoxCell354
            //
            this.textBoxCell354.Location = new System.Drawing.Point(697, 2074);
            this.textBoxCell354.Name = "textBoxCell354";
            this.textBoxCell354.Selectable = false;
            this.textBoxCell354.Size = new System.Drawing.Size(23, 21);
            GrapeCity.Win.MultiRow.Border cellStyle154Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle154Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle154Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            System.Drawing.Font cellStyle154Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle154 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle154.Border = cellStyle154Border;
            cellStyle154.Font = cellStyle154Font;
            cellStyle154.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell354.Style = cellStyle154;
            this.textBoxCell354.TabIndex = 2252;
            this.textBoxCell354.Value = "74";
            //
            // textBoxCell356
            //
            this.textBoxCell356.Location = new System.Drawing.Point(551, 2137);
            this.textBoxCell356.Name = "textBoxCell356";
            this.textBoxCell356.Size = new System.Drawing.Size(82, 21);
            GrapeCity.Win.MultiRow.Border cellStyle155Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle155Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle155Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle155 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle155.Border = cellStyle155Border;
            this.textBoxCell356.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle155 });
            this.textBoxCell356.TabIndex = 2255;
            //
            // textBoxCell363
            //
            this.textBoxCell363.Location = new System.Drawing.Point(633, 2137);
            this.textBoxCell363.Name = "textBoxCell363";
            this.textBoxCell363.Size = new System.Drawing.Size(64, 21);
            GrapeCity.Win.MultiRow.Border cellStyle156Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle156Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle156Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle156 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle156.Border = cellStyle156Border;
            this.textBoxCell363.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle156 });
            this.textBoxCell363.TabIndex = 2256;
            //
            // labelCell121
            //
            this.labelCell121.Location = new System.Drawing.Point(498, 2137);
            this.labelCell121.Name = "labelCell121";
            this.labelCell121.ReadOnly = false;
            this.labelCell121.Selectable = false;
            this.labelCell121.Size = new System.Drawing.Size(14, 21);
            System.Drawing.Font cellStyle157Font = new System.Drawing.Font("Webdings", 9.75F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle157 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle157.Font = cellStyle157Font;
            cellStyle157.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell121.Style = cellStyle157;
            this.labelCell121.TabIndex = 2257;
            this.labelCell121.Value = "\uF034";
            //
            // textBoxCell364
            //
            this.textBoxCell364.Location = new System.Drawing.Point(512, 2137);
            this.textBoxCell364.Name = "textBoxCell364";
            this.textBoxCell364.Selectable = false;
            this.textBoxCell364.Size = new System.Drawing.Size(39, 21);
            GrapeCity.Win.MultiRow.Border cellStyle158Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle158Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle158Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            System.Drawing.Font cellStyle158Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle158 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle158.Border = cellStyle158Border;
            cellStyle158.Font = cellStyle158Font;
            cellStyle158.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell364.Style = cellStyle158;
            this.textBoxCell364.TabIndex = 2258;
            this.textBoxCell364.Value = "75";
            //
            // textBoxCell355
            //
            this.textBoxCell355.Location = new System.Drawing.Point(697, 2095);
            this.textBoxCell355.Name = "textBoxCell355";
            this.textBoxCell355.Selectable = false;
            this.textBoxCell355.Size = new System.Drawing.Size(23, 63);
            GrapeCity.Win.MultiRow.Border cellStyle159Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle159Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle159Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle159 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle159.Border = cellStyle159Border;
            this.textBoxCell355.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle2"), cellStyle159 });
            this.textBoxCell355.TabIndex = 2259;
            //
            // textBoxCell365
            //
            this.textBoxCell365.Location = new System.Drawing.Point(1, 2150);
            this.textBoxCell365.Name = "textBoxCell365";
            this.textBoxCell365.Selectable = false;
            this.textBoxCell365.Size = new System.Drawing.Size(123, 54);
            GrapeCity.Win.MultiRow.Border cellStyle160Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle160Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle160 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle160.Border = cellStyle160Border;
            cellStyle160.Font = cellStyle160Font;
            cellStyle160.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True;
            this.textBoxCell365.Style = cellStyle160;
            this.textBoxCell365.TabIndex = 2260;
            this.textBoxCell365.Value = "Amount You Owe";
            //
            // textBoxCell376
            //
            this.textBoxCell376.Location = new System.Drawing.Point(124, 2158);
            this.textBoxCell376.Name = "textBoxCell376";
            this.textBoxCell376.Selectable = false;
            this.textBoxCell376.Size = new System.Drawing.Size(17, 21);
            GrapeCity.Win.MultiRow.Border cellStyle161Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle161Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle161 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle161.Border = cellStyle161Border;
            cellStyle161.Font = cellStyle161Font;
            cellStyle161.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell376.Style = cellStyle161;
            this.textBoxCell376.TabIndex = 2282;
            this.textBoxCell376.Value = "76";
            //
            // textBoxCell377
            //
            this.textBoxCell377.Location = new System.Drawing.Point(141, 2158);
            this.textBoxCell377.Name = "textBoxCell377";
            this.textBoxCell377.Selectable = false;
            this.textBoxCell377.Size = new System.Drawing.Size(19, 21);
            GrapeCity.Win.MultiRow.Border cellStyle162Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle162Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle162 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle162.Border = cellStyle162Border;
            cellStyle162.Font = cellStyle162Font;
            this.textBoxCell377.Style = cellStyle162;
            this.textBoxCell377.TabIndex = 2283;
            //
            // textBoxCell366
            //
            this.textBoxCell366.Location = new System.Drawing.Point(124, 2179);
            this.textBoxCell366.Name = "textBoxCell366";
            this.textBoxCell366.Selectable = false;
            this.textBoxCell366.Size = new System.Drawing.Size(17, 21);
            GrapeCity.Win.MultiRow.Border cellStyle163Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle163Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle163 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle163.Border = cellStyle163Border;
            cellStyle163.Font = cellStyle163Font;
            cellStyle163.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell366.Style = cellStyle163;
            this.textBoxCell366.TabIndex = 2284;
            this.textBoxCell366.Value = "77";
            //
            // textBoxCell374
            //
            this.textBoxCell374.Location = new System.Drawing.Point(141, 2179);
            this.textBoxCell374.Name = "textBoxCell374";
            this.textBoxCell374.Selectable = false;
            this.textBoxCell374.Size = new System.Drawing.Size(19, 21);
            GrapeCity.Win.MultiRow.Border cellStyle164Border = new GrapeCity.Win.MultiRow.Border();
            System.Drawing.Font cellStyle164Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle164 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle164.Border = cellStyle164Border;
            cellStyle164.Font = cellStyle164Font;
            this.textBoxCell374.Style = cellStyle164;
            this.textBoxCell374.TabIndex = 2285;
            //
            // textBoxCell375
            //
            this.textBoxCell375.Location = new System.Drawing.Point(160, 2179);
            this.textBoxCell375.Name = "textBoxCell375";
            this.textBoxCell375.Selectable = false;
            this.textBoxCell375.Size = new System.Drawing.Size(537, 21);
            GrapeCity.Win.MultiRow.Border cellStyle165Border = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle165 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle165.Border = cellStyle165Border;
            this.textBoxCell375.Style = cellStyle165;
            this.textBoxCell375.TabIndex = 2286;
            this.textBoxCell375.Value = "Estimated tax penalty (see instructions) . . . . . . .";
            //
            // textBoxCell378
            //
            this.textBoxCell378.Location = new System.Drawing.Point(551, 2179);
            this.textBoxCell378.Name = "textBoxCell378";
            this.textBoxCell378.Size = new System.Drawing.Size(82, 21);
            GrapeCity.Win.MultiRow.Border cellStyle166Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle166Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle166Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle166 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle166.Border = cellStyle166Border;
            this.textBoxCell378.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle166 });
            this.textBoxCell378.TabIndex = 2287;
            //
            // textBoxCell392
            //
            this.textBoxCell392.Location = new System.Drawing.Point(633, 2179);
            this.textBoxCell392.Name = "textBoxCell392";
            this.textBoxCell392.Size = new System.Drawing.Size(64, 21);
            GrapeCity.Win.MultiRow.Border cellStyle167Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle167Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle167Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle167 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle167.Border = cellStyle167Border;
            this.textBoxCell392.Style = new GrapeCity.Win.MultiRow.CombinedCellStyle(new GrapeCity.Win.MultiRow.CellStyle[] { new GrapeCity.Win.MultiRow.NamedCellStyle("newCellStyle1"), cellStyle167 });
            this.textBoxCell392.TabIndex = 2288;
            //
            // labelCell120
            //
            this.labelCell120.Location = new System.Drawing.Point(498, 2179);
            this.labelCell120.Name = "labelCell120";
            this.labelCell120.ReadOnly = false;
            this.labelCell120.Selectable = false;
            this.labelCell120.Size = new System.Drawing.Size(14, 21);
            System.Drawing.Font cellStyle168Font = new System.Drawing.Font("Webdings", 9.75F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle168 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle168.Font = cellStyle168Font;
            cellStyle168.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.labelCell120.Style = cellStyle168;
            this.labelCell120.TabIndex = 2289;
            this.labelCell120.Value = "\uF034";
            //
            // textBoxCell395
            //
            this.textBoxCell395.Location = new System.Drawing.Point(512, 2179);
            this.textBoxCell395.Name = "textBoxCell395";
            this.textBoxCell395.Selectable = false;
            this.textBoxCell395.Size = new System.Drawing.Size(39, 21);
            GrapeCity.Win.MultiRow.Border cellStyle169Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle169Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle169Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            System.Drawing.Font cellStyle169Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle169 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle169.Border = cellStyle169Border;
            cellStyle169.Font = cellStyle169Font;
            cellStyle169.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell395.Style = cellStyle169;
            this.textBoxCell395.TabIndex = 2290;
            this.textBoxCell395.Value = "77";
            //
            // textBoxCell396
            //
            this.textBoxCell396.Location = new System.Drawing.Point(160, 2158);
            this.textBoxCell396.Name = "textBoxCell396";
            this.textBoxCell396.Selectable = false;
            this.textBoxCell396.Size = new System.Drawing.Size(536, 21);
            GrapeCity.Win.MultiRow.Border cellStyle170Border = new GrapeCity.Win.MultiRow.Border();
            GrapeCity.Win.MultiRow.CellStyle cellStyle170 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle170.Border = cellStyle170Border;
            this.textBoxCell396.Style = cellStyle170;
            this.textBoxCell396.TabIndex = 2291;
            this.textBoxCell396.Value = "Amount you owe. Subtract line 72 from line 60. For details on how to pay, see ins" +
                "tructions";
            //
            // textBoxCell397
            //
            this.textBoxCell397.Location = new System.Drawing.Point(720, 2158);
            this.textBoxCell397.Name = "textBoxCell397";
            this.textBoxCell397.Selectable = false;
            this.textBoxCell397.Size = new System.Drawing.Size(140, 21);
            GrapeCity.Win.MultiRow.Border cellStyle171Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle171Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle171Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle171 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle171.Border = cellStyle171Border;
            this.textBoxCell397.Style = cellStyle171;
            this.textBoxCell397.TabIndex = 2292;
            //
            // textBoxCell398
            //
            this.textBoxCell398.Location = new System.Drawing.Point(860, 2158);
            this.textBoxCell398.Name = "textBoxCell398";
            this.textBoxCell398.Selectable = false;
            this.textBoxCell398.Size = new System.Drawing.Size(79, 21);
            GrapeCity.Win.MultiRow.Border cellStyle172Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle172Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle172Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            GrapeCity.Win.MultiRow.CellStyle cellStyle172 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle172.Border = cellStyle172Border;
            this.textBoxCell398.Style = cellStyle172;
            this.textBoxCell398.TabIndex = 2293;
            //
            // textBoxCell408
            //
            this.textBoxCell408.Location = new System.Drawing.Point(697, 2158);
            this.textBoxCell408.Name = "textBoxCell408";
            this.textBoxCell408.Selectable = false;
            this.textBoxCell408.Size = new System.Drawing.Size(24, 21);
            GrapeCity.Win.MultiRow.Border cellStyle173Border = new GrapeCity.Win.MultiRow.Border();
            cellStyle173Border.Bottom = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            cellStyle173Border.Left = new GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black);
            System.Drawing.Font cellStyle173Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            GrapeCity.Win.MultiRow.CellStyle cellStyle173 = new GrapeCity.Win.MultiRow.CellStyle();
            cellStyle173.Border = cellStyle173Border;
            cellStyle173.Font = cellStyle173Font;
            cellStyle173.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter;
            this.textBoxCell408.Style = cellStyle173;
            this.textBoxCell408.TabIndex = 2294;
            this.textBoxCell408.Value = "76";
            //
            // textBoxCell409
            //
            this.textBoxCell409.Location = new System.Drawing.Point(697, 2179);
            this.textBoxCell409.Name = "textBoxCell409";
            this.textBoxCell409.Selectable = false;
            this.textBoxCell409.Size = new System.Drawing.Size(238, 21);
        }

        #endregion
    }
}
