using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace SpreadWinDemo.ConditionalFormat
{
    public partial class ConditionalFormat : Form
    {
        /// <summary>
        /// This function initializes all of the controls
        /// </summary>
        private void InitializeComponent()
        {
            FarPoint.Win.Spread.UnaryComparisonConditionalFormattingRule conditionalGreaterThan = new FarPoint.Win.Spread.UnaryComparisonConditionalFormattingRule(FarPoint.Win.Spread.UnaryComparisonOperator.GreaterThan, 100, false);
            FarPoint.Win.Spread.BetweenValuesConditionalFormattingRule conditionalBetween = new FarPoint.Win.Spread.BetweenValuesConditionalFormattingRule(false, 60, false, 120, false);
            FarPoint.Win.Spread.ThreeColorScaleConditionalFormattingRule conditionalThreeColorScale = new FarPoint.Win.Spread.ThreeColorScaleConditionalFormattingRule(new FarPoint.Win.Spread.ConditionalFormattingColorValue(System.Drawing.Color.FromArgb(248, 105, 107), null, FarPoint.Win.Spread.ConditionalFormattingValueType.Min), new FarPoint.Win.Spread.ConditionalFormattingColorValue(System.Drawing.Color.FromArgb(255, 235, 132), 50, FarPoint.Win.Spread.ConditionalFormattingValueType.Percentile), new FarPoint.Win.Spread.ConditionalFormattingColorValue(System.Drawing.Color.FromArgb(99, 190, 123), null, FarPoint.Win.Spread.ConditionalFormattingValueType.Max));
            FarPoint.Win.Spread.TimePeriodConditionalFormattingRule conditionalTimePeriod = new FarPoint.Win.Spread.TimePeriodConditionalFormattingRule(FarPoint.Win.Spread.TimePeriod.NextWeek);
            FarPoint.Win.Spread.TextConditionalFormattingRule conditionalText = new FarPoint.Win.Spread.TextConditionalFormattingRule(FarPoint.Win.Spread.TextConditionOperator.Contains, "o", false);
            FarPoint.Win.Spread.DatabarConditionalFormattingRule conditionalDatabar = new FarPoint.Win.Spread.DatabarConditionalFormattingRule();
            FarPoint.Win.Spread.IconSetConditionalFormattingRule conditionalIconSet = new FarPoint.Win.Spread.IconSetConditionalFormattingRule(FarPoint.Win.Spread.ConditionalFormattingIconSetStyle.ThreeArrowsColored);
            FarPoint.Win.Spread.TwoColorScaleConditionalFormattingRule conditionalTwoColorScale = new FarPoint.Win.Spread.TwoColorScaleConditionalFormattingRule(new FarPoint.Win.Spread.ConditionalFormattingColorValue(System.Drawing.Color.FromArgb(247, 181, 128), null, FarPoint.Win.Spread.ConditionalFormattingValueType.Min), new FarPoint.Win.Spread.ConditionalFormattingColorValue(System.Drawing.Color.FromArgb(128, 128, 255), null, FarPoint.Win.Spread.ConditionalFormattingValueType.Max));
            this.fpSpread1 = new FarPoint.Win.Spread.FpSpread();
            this.fpSpread1_Sheet1 = new FarPoint.Win.Spread.SheetView();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1_Sheet1)).BeginInit();
            this.SuspendLayout();
            // 
            // fpSpread1
            // 
            this.fpSpread1.AccessibleDescription = "";
            this.fpSpread1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.fpSpread1.Location = new System.Drawing.Point(0, 0);
            this.fpSpread1.Name = "fpSpread1";
            this.fpSpread1.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.fpSpread1_Sheet1});
            this.fpSpread1.Size = new System.Drawing.Size(955, 514);
            this.fpSpread1.TabIndex = 0;
            this.fpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Never;
            // 
            // fpSpread1_Sheet1
            // 
            this.fpSpread1_Sheet1.Reset();
            this.fpSpread1_Sheet1.SheetName = "Sheet1";
            // Formulas and custom names must be loaded with R1C1 reference style
            this.fpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1;
            conditionalGreaterThan.BackColor = System.Drawing.Color.FromArgb(198, 239, 206);
            conditionalGreaterThan.ForeColor = System.Drawing.Color.FromArgb(0, 97, 0);
            conditionalGreaterThan.Priority = 8;
            conditionalBetween.BackColor = System.Drawing.Color.FromArgb(255, 199, 206);
            conditionalBetween.ForeColor = System.Drawing.Color.FromArgb(156, 0, 0);
            conditionalBetween.Priority = 7;
            conditionalThreeColorScale.Priority = 6;
            conditionalTimePeriod.BackColor = System.Drawing.Color.FromArgb(223, 216, 231);
            conditionalTimePeriod.ForeColor = System.Drawing.Color.FromArgb(0, 97, 0);
            conditionalTimePeriod.Priority = 5;
            conditionalText.BackColor = System.Drawing.Color.Empty;
            conditionalText.FontStyle = new FarPoint.Win.Spread.SpreadFontStyle(FarPoint.Win.Spread.RegularBoldItalicFontStyle.Bold, FarPoint.Win.Spread.StrikeoutFontStyle.NotSet, FarPoint.Win.Spread.UnderlineFontStyle.NotSet);
            conditionalText.ForeColor = System.Drawing.Color.FromArgb(234, 22, 30);
            conditionalText.Priority = 4;
            conditionalDatabar.BorderColor = System.Drawing.Color.FromArgb(99, 195, 132);
            conditionalDatabar.FillColor = System.Drawing.Color.FromArgb(99, 195, 132);
            conditionalDatabar.Gradient = true;
            conditionalDatabar.Priority = 3;
            conditionalDatabar.ShowBorder = true;
            conditionalIconSet.Priority = 2;
            this.fpSpread1_Sheet1.Cells.Get(1, 1).ColumnSpan = 13;
            this.fpSpread1_Sheet1.Cells.Get(1, 1).Font = new System.Drawing.Font("Microsoft Sans Serif", 16F);
            this.fpSpread1_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
            this.fpSpread1_Sheet1.Cells.Get(1, 1).Value = "Conditional Format Samples";
            this.fpSpread1_Sheet1.Cells.Get(3, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 1).ColumnSpan = 6;
            this.fpSpread1_Sheet1.Cells.Get(3, 1).Value = "Displays green background if cell value is greater than 100:";
            this.fpSpread1_Sheet1.Cells.Get(3, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 8).ColumnSpan = 6;
            this.fpSpread1_Sheet1.Cells.Get(3, 8).Value = "Displays red background if cell value is between 60 to 120:";
            this.fpSpread1_Sheet1.Cells.Get(3, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(3, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 1).Value = 0;
            this.fpSpread1_Sheet1.Cells.Get(4, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 2).Value = 10;
            this.fpSpread1_Sheet1.Cells.Get(4, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 3).Value = 20;
            this.fpSpread1_Sheet1.Cells.Get(4, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 4).Value = 30;
            this.fpSpread1_Sheet1.Cells.Get(4, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 5).Value = 40;
            this.fpSpread1_Sheet1.Cells.Get(4, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 6).Value = 50;
            this.fpSpread1_Sheet1.Cells.Get(4, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 8).Value = 0;
            this.fpSpread1_Sheet1.Cells.Get(4, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 9).Value = 10;
            this.fpSpread1_Sheet1.Cells.Get(4, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 10).Value = 20;
            this.fpSpread1_Sheet1.Cells.Get(4, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 11).Value = 30;
            this.fpSpread1_Sheet1.Cells.Get(4, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 12).Value = 40;
            this.fpSpread1_Sheet1.Cells.Get(4, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(4, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(4, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(4, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(4, 13).Value = 50;
            this.fpSpread1_Sheet1.Cells.Get(5, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 1).Value = 60;
            this.fpSpread1_Sheet1.Cells.Get(5, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 2).Value = 70;
            this.fpSpread1_Sheet1.Cells.Get(5, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 3).Value = 80;
            this.fpSpread1_Sheet1.Cells.Get(5, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 4).Value = 90;
            this.fpSpread1_Sheet1.Cells.Get(5, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 5).Value = 100;
            this.fpSpread1_Sheet1.Cells.Get(5, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 6).Value = 110;
            this.fpSpread1_Sheet1.Cells.Get(5, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 8).Value = 60;
            this.fpSpread1_Sheet1.Cells.Get(5, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 9).Value = 70;
            this.fpSpread1_Sheet1.Cells.Get(5, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 10).Value = 80;
            this.fpSpread1_Sheet1.Cells.Get(5, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 11).Value = 90;
            this.fpSpread1_Sheet1.Cells.Get(5, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 12).Value = 100;
            this.fpSpread1_Sheet1.Cells.Get(5, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(5, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(5, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(5, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(5, 13).Value = 110;
            this.fpSpread1_Sheet1.Cells.Get(6, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 1).Value = 120;
            this.fpSpread1_Sheet1.Cells.Get(6, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 2).Value = 130;
            this.fpSpread1_Sheet1.Cells.Get(6, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 3).Value = 140;
            this.fpSpread1_Sheet1.Cells.Get(6, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 4).Value = 150;
            this.fpSpread1_Sheet1.Cells.Get(6, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 5).Value = 160;
            this.fpSpread1_Sheet1.Cells.Get(6, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 6).Value = 170;
            this.fpSpread1_Sheet1.Cells.Get(6, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 8).Value = 120;
            this.fpSpread1_Sheet1.Cells.Get(6, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 9).Value = 130;
            this.fpSpread1_Sheet1.Cells.Get(6, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 10).Value = 140;
            this.fpSpread1_Sheet1.Cells.Get(6, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 11).Value = 150;
            this.fpSpread1_Sheet1.Cells.Get(6, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 12).Value = 160;
            this.fpSpread1_Sheet1.Cells.Get(6, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(6, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(6, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(6, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(6, 13).Value = 170;
            this.fpSpread1_Sheet1.Cells.Get(8, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 1).ColumnSpan = 6;
            this.fpSpread1_Sheet1.Cells.Get(8, 1).Value = "Displays two color gradient represents cell value:";
            this.fpSpread1_Sheet1.Cells.Get(8, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 8).ColumnSpan = 6;
            this.fpSpread1_Sheet1.Cells.Get(8, 8).Value = "Displays three color gradient represents cell value:";
            this.fpSpread1_Sheet1.Cells.Get(8, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(8, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 1).Value = 0;
            this.fpSpread1_Sheet1.Cells.Get(9, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 2).Value = 10;
            this.fpSpread1_Sheet1.Cells.Get(9, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 3).Value = 20;
            this.fpSpread1_Sheet1.Cells.Get(9, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 4).Value = 30;
            this.fpSpread1_Sheet1.Cells.Get(9, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 5).Value = 40;
            this.fpSpread1_Sheet1.Cells.Get(9, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 6).Value = 50;
            this.fpSpread1_Sheet1.Cells.Get(9, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 8).Value = 0;
            this.fpSpread1_Sheet1.Cells.Get(9, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 9).Value = 10;
            this.fpSpread1_Sheet1.Cells.Get(9, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 10).Value = 20;
            this.fpSpread1_Sheet1.Cells.Get(9, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 11).Value = 30;
            this.fpSpread1_Sheet1.Cells.Get(9, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 12).Value = 40;
            this.fpSpread1_Sheet1.Cells.Get(9, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(9, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(9, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(9, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(9, 13).Value = 50;
            this.fpSpread1_Sheet1.Cells.Get(10, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 1).Value = 60;
            this.fpSpread1_Sheet1.Cells.Get(10, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 2).Value = 70;
            this.fpSpread1_Sheet1.Cells.Get(10, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 3).Value = 80;
            this.fpSpread1_Sheet1.Cells.Get(10, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 4).Value = 90;
            this.fpSpread1_Sheet1.Cells.Get(10, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 5).Value = 100;
            this.fpSpread1_Sheet1.Cells.Get(10, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 6).Value = 110;
            this.fpSpread1_Sheet1.Cells.Get(10, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 8).Value = 60;
            this.fpSpread1_Sheet1.Cells.Get(10, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 9).Value = 70;
            this.fpSpread1_Sheet1.Cells.Get(10, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 10).Value = 80;
            this.fpSpread1_Sheet1.Cells.Get(10, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 11).Value = 90;
            this.fpSpread1_Sheet1.Cells.Get(10, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 12).Value = 100;
            this.fpSpread1_Sheet1.Cells.Get(10, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(10, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(10, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(10, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(10, 13).Value = 110;
            this.fpSpread1_Sheet1.Cells.Get(11, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 1).Value = 120;
            this.fpSpread1_Sheet1.Cells.Get(11, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 2).Value = 130;
            this.fpSpread1_Sheet1.Cells.Get(11, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 3).Value = 140;
            this.fpSpread1_Sheet1.Cells.Get(11, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 4).Value = 150;
            this.fpSpread1_Sheet1.Cells.Get(11, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 5).Value = 160;
            this.fpSpread1_Sheet1.Cells.Get(11, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 6).Value = 170;
            this.fpSpread1_Sheet1.Cells.Get(11, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 8).Value = 120;
            this.fpSpread1_Sheet1.Cells.Get(11, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 9).Value = 130;
            this.fpSpread1_Sheet1.Cells.Get(11, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 10).Value = 140;
            this.fpSpread1_Sheet1.Cells.Get(11, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 11).Value = 150;
            this.fpSpread1_Sheet1.Cells.Get(11, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 12).Value = 160;
            this.fpSpread1_Sheet1.Cells.Get(11, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(11, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(11, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(11, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(11, 13).Value = 170;
            this.fpSpread1_Sheet1.Cells.Get(13, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 1).ColumnSpan = 6;
            this.fpSpread1_Sheet1.Cells.Get(13, 1).Value = "Display blue background if cell value is in next week:";
            this.fpSpread1_Sheet1.Cells.Get(13, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 8).ColumnSpan = 6;
            this.fpSpread1_Sheet1.Cells.Get(13, 8).Value = "Display red foreground if cell value contains \"o\":";
            this.fpSpread1_Sheet1.Cells.Get(13, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(13, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 1).Value = "1-Feb";
            this.fpSpread1_Sheet1.Cells.Get(14, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 2).Value = "2-Feb";
            this.fpSpread1_Sheet1.Cells.Get(14, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 3).Value = "3-Feb";
            this.fpSpread1_Sheet1.Cells.Get(14, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 4).Value = "4-Feb";
            this.fpSpread1_Sheet1.Cells.Get(14, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 5).Value = "5-Feb";
            this.fpSpread1_Sheet1.Cells.Get(14, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 6).Value = "6-Feb";
            this.fpSpread1_Sheet1.Cells.Get(14, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 8).Value = "The";
            this.fpSpread1_Sheet1.Cells.Get(14, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 9).Value = "quick";
            this.fpSpread1_Sheet1.Cells.Get(14, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 10).Value = "brown";
            this.fpSpread1_Sheet1.Cells.Get(14, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 11).Value = "fox";
            this.fpSpread1_Sheet1.Cells.Get(14, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 12).Value = "jumps";
            this.fpSpread1_Sheet1.Cells.Get(14, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(14, 13).Value = "over";
            this.fpSpread1_Sheet1.Cells.Get(15, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 1).Value = "7-Feb";
            this.fpSpread1_Sheet1.Cells.Get(15, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 2).Value = "8-Feb";
            this.fpSpread1_Sheet1.Cells.Get(15, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 3).Value = "9-Feb";
            this.fpSpread1_Sheet1.Cells.Get(15, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 4).Value = "10-Feb";
            this.fpSpread1_Sheet1.Cells.Get(15, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 5).Value = "11-Feb";
            this.fpSpread1_Sheet1.Cells.Get(15, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 6).Value = "12-Feb";
            this.fpSpread1_Sheet1.Cells.Get(15, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 8).Value = "the";
            this.fpSpread1_Sheet1.Cells.Get(15, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 9).Value = "lazy";
            this.fpSpread1_Sheet1.Cells.Get(15, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 10).Value = "dog";
            this.fpSpread1_Sheet1.Cells.Get(15, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 11).Value = "The";
            this.fpSpread1_Sheet1.Cells.Get(15, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 12).Value = "quick";
            this.fpSpread1_Sheet1.Cells.Get(15, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(15, 13).Value = "brown";
            this.fpSpread1_Sheet1.Cells.Get(16, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 1).Value = "13-Feb";
            this.fpSpread1_Sheet1.Cells.Get(16, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 2).Value = "14-Feb";
            this.fpSpread1_Sheet1.Cells.Get(16, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 3).Value = "15-Feb";
            this.fpSpread1_Sheet1.Cells.Get(16, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 4).Value = "16-Feb";
            this.fpSpread1_Sheet1.Cells.Get(16, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 5).Value = "17-Feb";
            this.fpSpread1_Sheet1.Cells.Get(16, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 6).Value = "18-Feb";
            this.fpSpread1_Sheet1.Cells.Get(16, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 8).Value = "fox";
            this.fpSpread1_Sheet1.Cells.Get(16, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 9).Value = "jumps";
            this.fpSpread1_Sheet1.Cells.Get(16, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 10).Value = "over";
            this.fpSpread1_Sheet1.Cells.Get(16, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 11).Value = "the";
            this.fpSpread1_Sheet1.Cells.Get(16, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 12).Value = "lazy";
            this.fpSpread1_Sheet1.Cells.Get(16, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(16, 13).Value = "dog";
            this.fpSpread1_Sheet1.Cells.Get(18, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 1).ColumnSpan = 6;
            this.fpSpread1_Sheet1.Cells.Get(18, 1).Value = "Displays a colored data bar represents cell value:";
            this.fpSpread1_Sheet1.Cells.Get(18, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 8).ColumnSpan = 6;
            this.fpSpread1_Sheet1.Cells.Get(18, 8).Value = "Displays an icon represents cell value:";
            this.fpSpread1_Sheet1.Cells.Get(18, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(18, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 1).Value = 0;
            this.fpSpread1_Sheet1.Cells.Get(19, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 2).Value = 10;
            this.fpSpread1_Sheet1.Cells.Get(19, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 3).Value = 20;
            this.fpSpread1_Sheet1.Cells.Get(19, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 4).Value = 30;
            this.fpSpread1_Sheet1.Cells.Get(19, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 5).Value = 40;
            this.fpSpread1_Sheet1.Cells.Get(19, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 6).Value = 50;
            this.fpSpread1_Sheet1.Cells.Get(19, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 8).Value = 0;
            this.fpSpread1_Sheet1.Cells.Get(19, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 9).Value = 10;
            this.fpSpread1_Sheet1.Cells.Get(19, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 10).Value = 20;
            this.fpSpread1_Sheet1.Cells.Get(19, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 11).Value = 30;
            this.fpSpread1_Sheet1.Cells.Get(19, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 12).Value = 40;
            this.fpSpread1_Sheet1.Cells.Get(19, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(19, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(19, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(19, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(19, 13).Value = 50;
            this.fpSpread1_Sheet1.Cells.Get(20, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 1).Value = 60;
            this.fpSpread1_Sheet1.Cells.Get(20, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 2).Value = 70;
            this.fpSpread1_Sheet1.Cells.Get(20, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 3).Value = 80;
            this.fpSpread1_Sheet1.Cells.Get(20, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 4).Value = 90;
            this.fpSpread1_Sheet1.Cells.Get(20, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 5).Value = 100;
            this.fpSpread1_Sheet1.Cells.Get(20, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 6).Value = 110;
            this.fpSpread1_Sheet1.Cells.Get(20, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 8).Value = 60;
            this.fpSpread1_Sheet1.Cells.Get(20, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 9).Value = 70;
            this.fpSpread1_Sheet1.Cells.Get(20, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 10).Value = 80;
            this.fpSpread1_Sheet1.Cells.Get(20, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 11).Value = 90;
            this.fpSpread1_Sheet1.Cells.Get(20, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 12).Value = 100;
            this.fpSpread1_Sheet1.Cells.Get(20, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(20, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(20, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(20, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(20, 13).Value = 110;
            this.fpSpread1_Sheet1.Cells.Get(21, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 1).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 1).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 1).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 1).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 1).Value = 120;
            this.fpSpread1_Sheet1.Cells.Get(21, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 2).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 2).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 2).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 2).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 2).Value = 130;
            this.fpSpread1_Sheet1.Cells.Get(21, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 3).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 3).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 3).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 3).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 3).Value = 140;
            this.fpSpread1_Sheet1.Cells.Get(21, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 4).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 4).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 4).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 4).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 4).Value = 150;
            this.fpSpread1_Sheet1.Cells.Get(21, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 5).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 5).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 5).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 5).Value = 160;
            this.fpSpread1_Sheet1.Cells.Get(21, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 6).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 6).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 6).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 6).Value = 170;
            this.fpSpread1_Sheet1.Cells.Get(21, 8).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 8).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 8).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 8).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 8).Value = 120;
            this.fpSpread1_Sheet1.Cells.Get(21, 9).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 9).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 9).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 9).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 9).Value = 130;
            this.fpSpread1_Sheet1.Cells.Get(21, 10).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 10).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 10).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 10).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 10).Value = 140;
            this.fpSpread1_Sheet1.Cells.Get(21, 11).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 11).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 11).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 11).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 11).Value = 150;
            this.fpSpread1_Sheet1.Cells.Get(21, 12).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 12).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 12).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 12).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 12).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 12).Value = 160;
            this.fpSpread1_Sheet1.Cells.Get(21, 13).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DotSingleLine));
            this.fpSpread1_Sheet1.Cells.Get(21, 13).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(System.Globalization.CultureInfo.GetCultureInfo("en-US").NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 13).ParseFormatInfo).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)this.fpSpread1_Sheet1.Cells.Get(21, 13).ParseFormatInfo).NumberGroupSizes = new int[] {
        0};
            this.fpSpread1_Sheet1.Cells.Get(21, 13).ParseFormatString = "n";
            this.fpSpread1_Sheet1.Cells.Get(21, 13).Value = 170;
            this.fpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = false;
            this.fpSpread1_Sheet1.Rows.Get(1).Height = 30F;
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(4, 1, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[] {
                 conditionalGreaterThan});
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(4, 8, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[] {
                                                 conditionalBetween});
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(9, 1, 1, 6), 
            new FarPoint.Win.Spread.Model.CellRange(10, 1, 1, 4), 
            new FarPoint.Win.Spread.Model.CellRange(11, 1, 1, 6),
            new FarPoint.Win.Spread.Model.CellRange(10, 6, 1, 1)}, new FarPoint.Win.Spread.IConditionalFormattingRule[0]);
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(9, 1, 1, 6), 
            new FarPoint.Win.Spread.Model.CellRange(10, 1, 1, 4), 
            new FarPoint.Win.Spread.Model.CellRange(11, 1, 1, 6),
            new FarPoint.Win.Spread.Model.CellRange(10, 6, 1, 1)}, new FarPoint.Win.Spread.IConditionalFormattingRule[0]);
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(9, 1, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[0]);
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(9, 1, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[0]);
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(9, 8, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[0]);
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(9, 8, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[] {
                conditionalThreeColorScale});
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(14, 1, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[] {
                                                 conditionalTimePeriod});
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(14, 8, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[] {
                                                 conditionalText});
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(19, 1, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[0]);
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(19, 1, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[] {
             conditionalDatabar});
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(19, 8, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[] {
                                                 conditionalIconSet});
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(9, 1, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[0]);
            this.fpSpread1_Sheet1.SetConditionalFormatting(new FarPoint.Win.Spread.Model.CellRange[] {
            new FarPoint.Win.Spread.Model.CellRange(9, 1, 3, 6)}, new FarPoint.Win.Spread.IConditionalFormattingRule[] {
                conditionalTwoColorScale});
            this.fpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1;
            // 
            // ConditionalFormat
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.ClientSize = new System.Drawing.Size(955, 514);
            this.Controls.Add(this.fpSpread1);
            this.Name = "ConditionalFormat";
            this.Text = "ConditionalFormat";
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1_Sheet1)).EndInit();
            this.ResumeLayout(false);

        }

    }
}
