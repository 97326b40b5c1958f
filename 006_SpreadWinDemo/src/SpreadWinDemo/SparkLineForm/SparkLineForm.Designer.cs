using System;
using System.Data;
using System.Windows.Forms;
using System.Xml.Serialization;
using FarPoint.Win;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Model;
using FarPoint.Win.Spread.DrawingSpace;
using System.Globalization;

namespace SpreadWinDemo.SparkLineForm
{
	public partial class SparkLineForm : System.Windows.Forms.Form
	{

		//Control overrides Dispose to clean up the component list.
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		//NOTE: The following procedure is required by the Windows Form Designer
		//It can be modified using the Windows Form Designer.  
		//Do not modify it using the code editor.
		internal FarPoint.Win.Spread.FpSpread FpSpread1;
		internal FarPoint.Win.Spread.SheetView FpSpread1_Sheet1;
		internal MenuStrip MenuStrip1;
		internal ToolStripMenuItem SparklineToolStripMenuItem;
		internal ToolStripMenuItem NewToolStripMenuItem;
		internal ToolStripMenuItem LineSparklineToolStripMenuItem;
		internal ToolStripMenuItem ColumnSparklineToolStripMenuItem;
		internal ToolStripMenuItem WinLossSparklineToolStripMenuItem;
        internal ToolStripSeparator ToolStripMenuItem1;
		internal ToolStripMenuItem EditToolStripMenuItem;
		internal ToolStripMenuItem EditGroupDataToolStripMenuItem;
		internal ToolStripMenuItem EditSparklineToolStripMenuItem;
		internal ToolStripMenuItem HiddenEmptyCellsToolStripMenuItem;
		internal ToolStripMenuItem ShowEmptyCellsAsToolStripMenuItem;
		internal ToolStripMenuItem GapsToolStripMenuItem;
		internal ToolStripMenuItem ZeroToolStripMenuItem;
		internal ToolStripMenuItem ConnectToolStripMenuItem;
		internal ToolStripMenuItem ShowDataInHiddenRowsAndColumnsToolStripMenuItem;
		internal ToolStripMenuItem SwitchRowColumnToolStripMenuItem;
        internal ToolStripSeparator ToolStripMenuItem2;
		internal ToolStripMenuItem ColorToolStripMenuItem;
		internal ToolStripMenuItem MarkersToolStripMenuItem;
		internal ToolStripMenuItem HighPointToolStripMenuItem;
		internal ToolStripMenuItem LowPointToolStripMenuItem;
        internal ToolStripMenuItem NegativePointToolStripMenuItem;
        internal ToolStripMenuItem FirstPointToolStripMenuItem;
		internal ToolStripMenuItem LastPointToolStripMenuItem;
		internal ToolStripMenuItem MarkersToolStripMenuItem1;
		internal ToolStripMenuItem MarkerColorsToolStripMenuItem;
		internal ToolStripMenuItem NegativePointsColorToolStripMenuItem;
		internal ToolStripMenuItem MarkersColorToolStripMenuItem2;
        internal ToolStripMenuItem HighPointColorToolStripMenuItem1;
        internal ToolStripMenuItem LowPointColorToolStripMenuItem1;
		internal ToolStripMenuItem FirstPointColorToolStripMenuItem1;
        internal ToolStripMenuItem LastPointColorToolStripMenuItem1;
        internal ToolStripSeparator ToolStripMenuItem3;
		internal ToolStripMenuItem AxisToolStripMenuItem;
        internal ToolStripMenuItem AxisGeneralToolStripMenuItem;
        internal ToolStripMenuItem AxisDateToolStripMenuItem;
        internal ToolStripSeparator ToolStripMenuItem4;
        internal ToolStripMenuItem ShowAxisToolStripMenuItem;
        internal ToolStripMenuItem PlotDataRightToLeftToolStripMenuItem;
        internal ToolStripSeparator ToolStripMenuItem5;
		internal ToolStripMenuItem VerticalAxisMinimumToolStripMenuItem;
		internal ToolStripMenuItem MinimumAutomaticToolStripMenuItem;
        internal ToolStripMenuItem MinimumSameToolStripMenuItem;
		internal ToolStripMenuItem MinimumCustomToolStripMenuItem;
		internal ToolStripMenuItem VerticalAxisMaximumToolStripMenuItem;
        internal ToolStripMenuItem MaximumAutomaticToolStripMenuItem;
		internal ToolStripMenuItem MaximumSameToolStripMenuItem;
		internal ToolStripMenuItem MaximumCustomToolStripMenuItem;
        internal ToolStripSeparator ToolStripMenuItem6;
		internal ToolStripMenuItem GroupSparklinesToolStripMenuItem;
		internal ToolStripMenuItem UngroupSparklinesToolStripMenuItem;
		internal ToolStripMenuItem ClearSparklinesToolStripMenuItem;
        private ToolStripMenuItem bulletChartSparklineToolStripMenuItem;
		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components = null;

		private void InitializeComponent()
		{
            FarPoint.Win.Spread.NamedStyle LabelStyle = new FarPoint.Win.Spread.NamedStyle("LabelStyle");
            FarPoint.Win.DoubleLineBorder doubleLineBorder1 = new FarPoint.Win.DoubleLineBorder(System.Drawing.SystemColors.WindowFrame);
            FarPoint.Win.Spread.CellType.TextCellType textCellType1 = new FarPoint.Win.Spread.CellType.TextCellType();
            FarPoint.Win.Spread.NamedStyle TitleStyle = new FarPoint.Win.Spread.NamedStyle("TitleStyle");
            FarPoint.Win.Spread.NamedStyle CaptionStyle = new FarPoint.Win.Spread.NamedStyle("CaptionStyle");
            FarPoint.Win.Spread.NamedStyle SampleCaption = new FarPoint.Win.Spread.NamedStyle("SampleCaption");
            System.Globalization.CultureInfo cultureInfo1 = new System.Globalization.CultureInfo("en-US", false);
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(SparkLineForm));
            FarPoint.Win.ComplexBorder complexBorder1 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder2 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder3 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder4 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder5 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder6 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder7 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder8 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder9 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder10 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder11 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder12 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder13 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder14 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder15 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder16 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder17 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder18 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder19 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder20 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder21 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder22 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder23 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder24 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder25 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder26 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder27 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder28 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder29 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder30 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder31 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder32 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder33 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder34 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder35 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder36 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder37 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder38 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder39 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder40 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder41 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder42 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder43 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder44 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder45 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder46 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder47 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder48 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder49 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder50 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder51 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder52 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder53 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder54 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder55 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder56 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder57 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder58 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder59 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
            FarPoint.Win.ComplexBorder complexBorder60 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Blue));
            FarPoint.Win.ComplexBorder complexBorder61 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Blue));
            FarPoint.Win.ComplexBorder complexBorder62 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Blue));
            FarPoint.Win.ComplexBorder complexBorder63 = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.Blue));
            FarPoint.Win.Spread.ExcelSparklineGroup excelSparklineGroup1 = new FarPoint.Win.Spread.ExcelSparklineGroup();
            FarPoint.Win.Spread.ExcelSparklineSetting excelSparklineSetting1 = new FarPoint.Win.Spread.ExcelSparklineSetting();
            FarPoint.Win.Spread.ExcelSparkline excelSparkline1 = new FarPoint.Win.Spread.ExcelSparkline();
            FarPoint.Win.Spread.ExcelSparklineGroup excelSparklineGroup2 = new FarPoint.Win.Spread.ExcelSparklineGroup();
            FarPoint.Win.Spread.ExcelSparklineSetting excelSparklineSetting2 = new FarPoint.Win.Spread.ExcelSparklineSetting();
            FarPoint.Win.Spread.ExcelSparkline excelSparkline2 = new FarPoint.Win.Spread.ExcelSparkline();
            FarPoint.Win.Spread.ExcelSparklineGroup excelSparklineGroup3 = new FarPoint.Win.Spread.ExcelSparklineGroup();
            FarPoint.Win.Spread.ExcelSparklineSetting excelSparklineSetting3 = new FarPoint.Win.Spread.ExcelSparklineSetting();
            FarPoint.Win.Spread.ExcelSparkline excelSparkline3 = new FarPoint.Win.Spread.ExcelSparkline();
            FarPoint.Win.Spread.ExcelSparklineGroup excelSparklineGroup4 = new FarPoint.Win.Spread.ExcelSparklineGroup();
            FarPoint.Win.Spread.ExcelSparklineSetting excelSparklineSetting4 = new FarPoint.Win.Spread.ExcelSparklineSetting();
            FarPoint.Win.Spread.ExcelSparkline excelSparkline4 = new FarPoint.Win.Spread.ExcelSparkline();
            FarPoint.Win.Spread.ExcelSparklineGroup excelSparklineGroup5 = new FarPoint.Win.Spread.ExcelSparklineGroup();
            FarPoint.Win.Spread.ExcelSparklineSetting excelSparklineSetting5 = new FarPoint.Win.Spread.ExcelSparklineSetting();
            FarPoint.Win.Spread.ExcelSparkline excelSparkline5 = new FarPoint.Win.Spread.ExcelSparkline();
            FarPoint.Win.Spread.ExcelSparkline excelSparkline6 = new FarPoint.Win.Spread.ExcelSparkline();
            FarPoint.Win.Spread.ExcelSparkline excelSparkline7 = new FarPoint.Win.Spread.ExcelSparkline();
            FarPoint.Win.Spread.ExcelSparkline excelSparkline8 = new FarPoint.Win.Spread.ExcelSparkline();
            this.FpSpread1 = new FarPoint.Win.Spread.FpSpread();
            this.FpSpread1_Sheet1 = new FarPoint.Win.Spread.SheetView();
            this.MenuStrip1 = new System.Windows.Forms.MenuStrip();
            this.SparklineToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.NewToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.LineSparklineToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ColumnSparklineToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.WinLossSparklineToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.bulletChartSparklineToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripMenuItem1 = new System.Windows.Forms.ToolStripSeparator();
            this.EditToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.EditGroupDataToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.EditSparklineToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.HiddenEmptyCellsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ShowEmptyCellsAsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.GapsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ZeroToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ConnectToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ShowDataInHiddenRowsAndColumnsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.SwitchRowColumnToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripMenuItem2 = new System.Windows.Forms.ToolStripSeparator();
            this.ColorToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MarkersToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.HighPointToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.LowPointToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.NegativePointToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.FirstPointToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.LastPointToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MarkersToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            this.MarkerColorsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.NegativePointsColorToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MarkersColorToolStripMenuItem2 = new System.Windows.Forms.ToolStripMenuItem();
            this.HighPointColorToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            this.LowPointColorToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            this.FirstPointColorToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            this.LastPointColorToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripMenuItem3 = new System.Windows.Forms.ToolStripSeparator();
            this.AxisToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.AxisGeneralToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.AxisDateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripMenuItem4 = new System.Windows.Forms.ToolStripSeparator();
            this.ShowAxisToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.PlotDataRightToLeftToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripMenuItem5 = new System.Windows.Forms.ToolStripSeparator();
            this.VerticalAxisMinimumToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MinimumAutomaticToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MinimumSameToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MinimumCustomToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.VerticalAxisMaximumToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MaximumAutomaticToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MaximumSameToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.MaximumCustomToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripMenuItem6 = new System.Windows.Forms.ToolStripSeparator();
            this.GroupSparklinesToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.UngroupSparklinesToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ClearSparklinesToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1_Sheet1)).BeginInit();
            this.MenuStrip1.SuspendLayout();
            this.SuspendLayout();
            // 
            // FpSpread1
            // 
            this.FpSpread1.AccessibleDescription = "FpSpread1, Sparklines, Row 0, Column 0, Sparklines:";
            this.FpSpread1.AllowCellOverflow = true;
            this.FpSpread1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.FpSpread1.Location = new System.Drawing.Point(0, 24);
            this.FpSpread1.Name = "FpSpread1";
            LabelStyle.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            LabelStyle.Border = doubleLineBorder1;
            textCellType1.MaxLength = 9999;
            textCellType1.WordWrap = true;
            LabelStyle.CellType = textCellType1;
            LabelStyle.Font = new System.Drawing.Font("Tahoma", 11.25F);
            LabelStyle.NoteIndicatorColor = System.Drawing.Color.Red;
            LabelStyle.Renderer = textCellType1;
            TitleStyle.Font = new System.Drawing.Font("Tahoma", 20.25F);
            TitleStyle.NoteIndicatorColor = System.Drawing.Color.Red;
            CaptionStyle.Font = new System.Drawing.Font("Tahoma", 20.25F);
            CaptionStyle.NoteIndicatorColor = System.Drawing.Color.Red;
            SampleCaption.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            SampleCaption.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
            SampleCaption.NoteIndicatorColor = System.Drawing.Color.Red;
            this.FpSpread1.NamedStyles.AddRange(new FarPoint.Win.Spread.NamedStyle[] {
            LabelStyle,
            TitleStyle,
            CaptionStyle,
            SampleCaption});
            this.FpSpread1.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.FpSpread1_Sheet1});
            this.FpSpread1.Size = new System.Drawing.Size(994, 689);
            this.FpSpread1.TabIndex = 4;
            // 
            // FpSpread1_Sheet1
            // 
            this.FpSpread1_Sheet1.Reset();
            this.FpSpread1_Sheet1.SheetName = "Sparklines";
            // Formulas and custom names must be loaded with R1C1 reference style
            this.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1;
            this.FpSpread1_Sheet1.RowCount = 506;
            this.FpSpread1_Sheet1.Cells.Get(0, 0).StyleName = "CaptionStyle";
            this.FpSpread1_Sheet1.Cells.Get(0, 0).Value = "Sparklines:";
            this.FpSpread1_Sheet1.Cells.Get(2, 0).ColumnSpan = 4;
            this.FpSpread1_Sheet1.Cells.Get(2, 0).RowSpan = 10;
            this.FpSpread1_Sheet1.Cells.Get(2, 0).StyleName = "LabelStyle";
            this.FpSpread1_Sheet1.Cells.Get(2, 0).Value = resources.GetString("resource.Value");
            this.FpSpread1_Sheet1.Cells.Get(2, 5).Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
            this.FpSpread1_Sheet1.Cells.Get(2, 5).Value = "Stock Analysis example:";
            this.FpSpread1_Sheet1.Cells.Get(2, 6).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(2, 7).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(2, 8).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(2, 9).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(2, 10).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(2, 11).Border = complexBorder1;
            this.FpSpread1_Sheet1.Cells.Get(2, 12).Border = complexBorder2;
            this.FpSpread1_Sheet1.Cells.Get(3, 5).ParseFormatInfo = ((System.Globalization.DateTimeFormatInfo)(cultureInfo1.DateTimeFormat.Clone()));
            this.FpSpread1_Sheet1.Cells.Get(3, 5).ParseFormatString = "M/d/yyyy";
            this.FpSpread1_Sheet1.Cells.Get(3, 5).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(3, 5).Value = new System.DateTime(2010, 1, 1, 0, 0, 0, 0);
            this.FpSpread1_Sheet1.Cells.Get(3, 6).ParseFormatInfo = ((System.Globalization.DateTimeFormatInfo)(cultureInfo1.DateTimeFormat.Clone()));
            this.FpSpread1_Sheet1.Cells.Get(3, 6).ParseFormatString = "M/d/yyyy";
            this.FpSpread1_Sheet1.Cells.Get(3, 6).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(3, 6).Value = new System.DateTime(2010, 3, 31, 0, 0, 0, 0);
            this.FpSpread1_Sheet1.Cells.Get(3, 7).ParseFormatInfo = ((System.Globalization.DateTimeFormatInfo)(cultureInfo1.DateTimeFormat.Clone()));
            this.FpSpread1_Sheet1.Cells.Get(3, 7).ParseFormatString = "M/d/yyyy";
            this.FpSpread1_Sheet1.Cells.Get(3, 7).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(3, 7).Value = new System.DateTime(2010, 6, 30, 0, 0, 0, 0);
            this.FpSpread1_Sheet1.Cells.Get(3, 8).ParseFormatInfo = ((System.Globalization.DateTimeFormatInfo)(cultureInfo1.DateTimeFormat.Clone()));
            this.FpSpread1_Sheet1.Cells.Get(3, 8).ParseFormatString = "M/d/yyyy";
            this.FpSpread1_Sheet1.Cells.Get(3, 8).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(3, 8).Value = new System.DateTime(2010, 9, 30, 0, 0, 0, 0);
            this.FpSpread1_Sheet1.Cells.Get(3, 9).ParseFormatInfo = ((System.Globalization.DateTimeFormatInfo)(cultureInfo1.DateTimeFormat.Clone()));
            this.FpSpread1_Sheet1.Cells.Get(3, 9).ParseFormatString = "M/d/yyyy";
            this.FpSpread1_Sheet1.Cells.Get(3, 9).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(3, 9).Value = new System.DateTime(2010, 12, 31, 0, 0, 0, 0);
            this.FpSpread1_Sheet1.Cells.Get(3, 10).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(3, 10).Value = "YTD Performance";
            this.FpSpread1_Sheet1.Cells.Get(3, 11).Border = complexBorder3;
            this.FpSpread1_Sheet1.Cells.Get(3, 12).Border = complexBorder4;
            this.FpSpread1_Sheet1.Cells.Get(4, 5).Border = complexBorder5;
            this.FpSpread1_Sheet1.Cells.Get(4, 5).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(4, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(4, 5).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(4, 5).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(4, 5).Value = 77.28;
            this.FpSpread1_Sheet1.Cells.Get(4, 6).Border = complexBorder6;
            this.FpSpread1_Sheet1.Cells.Get(4, 6).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(4, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(4, 6).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(4, 6).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(4, 6).Value = 84.03;
            this.FpSpread1_Sheet1.Cells.Get(4, 7).Border = complexBorder7;
            this.FpSpread1_Sheet1.Cells.Get(4, 7).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(4, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(4, 7).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(4, 7).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(4, 7).Value = 70.11;
            this.FpSpread1_Sheet1.Cells.Get(4, 8).Border = complexBorder8;
            this.FpSpread1_Sheet1.Cells.Get(4, 8).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(4, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(4, 8).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(4, 8).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(4, 8).Value = 57.25;
            this.FpSpread1_Sheet1.Cells.Get(4, 9).Border = complexBorder9;
            this.FpSpread1_Sheet1.Cells.Get(4, 9).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(4, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(4, 9).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(4, 9).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(4, 9).Value = 40.11;
            this.FpSpread1_Sheet1.Cells.Get(4, 10).Border = complexBorder10;
            this.FpSpread1_Sheet1.Cells.Get(4, 10).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(4, 10).Note = "Column sparkline referencing F5:J5";
            this.FpSpread1_Sheet1.Cells.Get(4, 10).NoteStyle = FarPoint.Win.Spread.NoteStyle.StickyNote;
            this.FpSpread1_Sheet1.Cells.Get(4, 11).Border = complexBorder11;
            this.FpSpread1_Sheet1.Cells.Get(4, 12).Border = complexBorder12;
            this.FpSpread1_Sheet1.Cells.Get(5, 5).Border = complexBorder13;
            this.FpSpread1_Sheet1.Cells.Get(5, 5).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(5, 6).Border = complexBorder14;
            this.FpSpread1_Sheet1.Cells.Get(5, 6).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(5, 7).Border = complexBorder15;
            this.FpSpread1_Sheet1.Cells.Get(5, 7).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(5, 8).Border = complexBorder16;
            this.FpSpread1_Sheet1.Cells.Get(5, 8).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(5, 9).Border = complexBorder17;
            this.FpSpread1_Sheet1.Cells.Get(5, 9).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(5, 10).Border = complexBorder18;
            this.FpSpread1_Sheet1.Cells.Get(5, 10).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(5, 10).Note = "Line sparkline referencing F5:J5";
            this.FpSpread1_Sheet1.Cells.Get(5, 10).NoteStyle = FarPoint.Win.Spread.NoteStyle.StickyNote;
            this.FpSpread1_Sheet1.Cells.Get(5, 11).Border = complexBorder19;
            this.FpSpread1_Sheet1.Cells.Get(5, 12).Border = complexBorder20;
            this.FpSpread1_Sheet1.Cells.Get(6, 5).Border = complexBorder21;
            this.FpSpread1_Sheet1.Cells.Get(6, 6).Border = complexBorder22;
            this.FpSpread1_Sheet1.Cells.Get(6, 7).Border = complexBorder23;
            this.FpSpread1_Sheet1.Cells.Get(6, 8).Border = complexBorder24;
            this.FpSpread1_Sheet1.Cells.Get(6, 9).Border = complexBorder25;
            this.FpSpread1_Sheet1.Cells.Get(6, 10).Border = complexBorder26;
            this.FpSpread1_Sheet1.Cells.Get(6, 11).Border = complexBorder27;
            this.FpSpread1_Sheet1.Cells.Get(6, 12).Border = complexBorder28;
            this.FpSpread1_Sheet1.Cells.Get(7, 5).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(7, 5).Value = "12/31/06";
            this.FpSpread1_Sheet1.Cells.Get(7, 6).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(7, 6).Value = "12/31/07";
            this.FpSpread1_Sheet1.Cells.Get(7, 7).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(7, 7).Value = "12/31/08";
            this.FpSpread1_Sheet1.Cells.Get(7, 8).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(7, 8).Value = "12/31/09";
            this.FpSpread1_Sheet1.Cells.Get(7, 9).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(7, 9).Value = "12/31/10";
            this.FpSpread1_Sheet1.Cells.Get(7, 10).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(7, 10).Value = "5-year win/loss";
            this.FpSpread1_Sheet1.Cells.Get(7, 11).Border = complexBorder29;
            this.FpSpread1_Sheet1.Cells.Get(7, 12).Border = complexBorder30;
            this.FpSpread1_Sheet1.Cells.Get(8, 5).Border = complexBorder31;
            this.FpSpread1_Sheet1.Cells.Get(8, 5).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(8, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 5).ParseFormatInfo)).PercentDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 5).ParseFormatInfo)).PercentGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(8, 5).ParseFormatString = "P";
            this.FpSpread1_Sheet1.Cells.Get(8, 5).Value = 0.37;
            this.FpSpread1_Sheet1.Cells.Get(8, 6).Border = complexBorder32;
            this.FpSpread1_Sheet1.Cells.Get(8, 6).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(8, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 6).ParseFormatInfo)).PercentDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 6).ParseFormatInfo)).PercentGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(8, 6).ParseFormatString = "P";
            this.FpSpread1_Sheet1.Cells.Get(8, 6).Value = 0.09;
            this.FpSpread1_Sheet1.Cells.Get(8, 7).Border = complexBorder33;
            this.FpSpread1_Sheet1.Cells.Get(8, 7).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(8, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 7).ParseFormatInfo)).PercentDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 7).ParseFormatInfo)).PercentGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(8, 7).ParseFormatString = "P";
            this.FpSpread1_Sheet1.Cells.Get(8, 7).Value = 0.29;
            this.FpSpread1_Sheet1.Cells.Get(8, 8).Border = complexBorder34;
            this.FpSpread1_Sheet1.Cells.Get(8, 8).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(8, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 8).ParseFormatInfo)).PercentDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 8).ParseFormatInfo)).PercentGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(8, 8).ParseFormatString = "P";
            this.FpSpread1_Sheet1.Cells.Get(8, 8).Value = 0.1;
            this.FpSpread1_Sheet1.Cells.Get(8, 9).Border = complexBorder35;
            this.FpSpread1_Sheet1.Cells.Get(8, 9).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(8, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 9).ParseFormatInfo)).PercentDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(8, 9).ParseFormatInfo)).PercentGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(8, 9).ParseFormatString = "P";
            this.FpSpread1_Sheet1.Cells.Get(8, 9).Value = -0.48;
            this.FpSpread1_Sheet1.Cells.Get(8, 10).Border = complexBorder36;
            this.FpSpread1_Sheet1.Cells.Get(8, 10).Note = "Win/Loss sparkline referencing F9:J9";
            this.FpSpread1_Sheet1.Cells.Get(8, 10).NoteStyle = FarPoint.Win.Spread.NoteStyle.StickyNote;
            this.FpSpread1_Sheet1.Cells.Get(8, 11).Border = complexBorder37;
            this.FpSpread1_Sheet1.Cells.Get(8, 12).Border = complexBorder38;
            this.FpSpread1_Sheet1.Cells.Get(9, 5).Border = complexBorder39;
            this.FpSpread1_Sheet1.Cells.Get(9, 6).Border = complexBorder40;
            this.FpSpread1_Sheet1.Cells.Get(9, 7).Border = complexBorder41;
            this.FpSpread1_Sheet1.Cells.Get(9, 8).Border = complexBorder42;
            this.FpSpread1_Sheet1.Cells.Get(9, 9).Border = complexBorder43;
            this.FpSpread1_Sheet1.Cells.Get(9, 10).Border = complexBorder44;
            this.FpSpread1_Sheet1.Cells.Get(9, 11).Border = complexBorder45;
            this.FpSpread1_Sheet1.Cells.Get(9, 12).Border = complexBorder46;
            this.FpSpread1_Sheet1.Cells.Get(10, 5).Border = complexBorder47;
            this.FpSpread1_Sheet1.Cells.Get(10, 6).Border = complexBorder48;
            this.FpSpread1_Sheet1.Cells.Get(10, 7).Border = complexBorder49;
            this.FpSpread1_Sheet1.Cells.Get(10, 8).Border = complexBorder50;
            this.FpSpread1_Sheet1.Cells.Get(10, 9).Border = complexBorder51;
            this.FpSpread1_Sheet1.Cells.Get(10, 10).Border = complexBorder52;
            this.FpSpread1_Sheet1.Cells.Get(10, 11).Border = complexBorder53;
            this.FpSpread1_Sheet1.Cells.Get(10, 12).Border = complexBorder54;
            this.FpSpread1_Sheet1.Cells.Get(13, 0).StyleName = "CaptionStyle";
            this.FpSpread1_Sheet1.Cells.Get(13, 0).Value = "Sparkline Settings:";
            this.FpSpread1_Sheet1.Cells.Get(15, 0).ColumnSpan = 4;
            this.FpSpread1_Sheet1.Cells.Get(15, 0).RowSpan = 7;
            this.FpSpread1_Sheet1.Cells.Get(15, 0).StyleName = "LabelStyle";
            this.FpSpread1_Sheet1.Cells.Get(15, 0).Value = "Sparklines provide data point markers to highlight specific data values to highli" +
                "ght the high, low, first, last, and negative values with specific colors.";
            this.FpSpread1_Sheet1.Cells.Get(15, 5).Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(15, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
            this.FpSpread1_Sheet1.Cells.Get(15, 5).Value = "Sparkline Markers:";
            this.FpSpread1_Sheet1.Cells.Get(16, 5).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 5).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 5).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(16, 5).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(16, 5).Value = 32;
            this.FpSpread1_Sheet1.Cells.Get(16, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 6).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 6).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(16, 6).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(16, 6).Value = 89;
            this.FpSpread1_Sheet1.Cells.Get(16, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 7).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 7).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(16, 7).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(16, 7).Value = -30;
            this.FpSpread1_Sheet1.Cells.Get(16, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 8).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 8).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(16, 8).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(16, 8).Value = -8;
            this.FpSpread1_Sheet1.Cells.Get(16, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 9).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(16, 9).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(16, 9).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(16, 9).Value = 55;
            this.FpSpread1_Sheet1.Cells.Get(23, 0).StyleName = "CaptionStyle";
            this.FpSpread1_Sheet1.Cells.Get(23, 0).Value = "Sparkline Groups:";
            this.FpSpread1_Sheet1.Cells.Get(24, 5).Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(24, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
            this.FpSpread1_Sheet1.Cells.Get(24, 5).Value = "Sales Analysis example:";
            this.FpSpread1_Sheet1.Cells.Get(24, 6).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(24, 7).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(24, 8).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(24, 9).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(24, 10).Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(24, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
            this.FpSpread1_Sheet1.Cells.Get(24, 10).RowSpan = 2;
            this.FpSpread1_Sheet1.Cells.Get(24, 10).Value = "Regional sales\r\n($000), YTD";
            this.FpSpread1_Sheet1.Cells.Get(24, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
            this.FpSpread1_Sheet1.Cells.Get(25, 0).ColumnSpan = 4;
            this.FpSpread1_Sheet1.Cells.Get(25, 0).RowSpan = 7;
            this.FpSpread1_Sheet1.Cells.Get(25, 0).StyleName = "LabelStyle";
            this.FpSpread1_Sheet1.Cells.Get(25, 0).Value = "Sparklines can be grouped together to share the same appearance settings.  These" +
                " sparklines are grouped together in a SparklineGroup to show the maximum and min" +
                "imum values with markers.";
            this.FpSpread1_Sheet1.Cells.Get(25, 5).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(25, 5).Value = "Region";
            this.FpSpread1_Sheet1.Cells.Get(25, 6).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(25, 6).Value = "Q1";
            this.FpSpread1_Sheet1.Cells.Get(25, 7).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(25, 7).Value = "Q2";
            this.FpSpread1_Sheet1.Cells.Get(25, 8).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(25, 8).Value = "Q3";
            this.FpSpread1_Sheet1.Cells.Get(25, 9).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(25, 9).Value = "Q4";
            this.FpSpread1_Sheet1.Cells.Get(25, 10).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(26, 5).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(26, 5).Value = "East";
            this.FpSpread1_Sheet1.Cells.Get(26, 6).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(26, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(26, 6).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(26, 6).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(26, 6).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(26, 6).Value = 640;
            this.FpSpread1_Sheet1.Cells.Get(26, 7).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(26, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(26, 7).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(26, 7).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(26, 7).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(26, 7).Value = 447;
            this.FpSpread1_Sheet1.Cells.Get(26, 8).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(26, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(26, 8).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(26, 8).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(26, 8).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(26, 8).Value = 364;
            this.FpSpread1_Sheet1.Cells.Get(26, 9).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(26, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(26, 9).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(26, 9).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(26, 9).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(26, 9).Value = 516;
            this.FpSpread1_Sheet1.Cells.Get(26, 10).Border = complexBorder60;
            this.FpSpread1_Sheet1.Cells.Get(26, 10).Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(26, 10).Note = "Group of column sparklines referencing G27:J30";
            this.FpSpread1_Sheet1.Cells.Get(26, 10).NoteStyle = FarPoint.Win.Spread.NoteStyle.StickyNote;
            this.FpSpread1_Sheet1.Cells.Get(27, 5).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(27, 5).Value = "South";
            this.FpSpread1_Sheet1.Cells.Get(27, 6).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(27, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(27, 6).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(27, 6).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(27, 6).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(27, 6).Value = 325;
            this.FpSpread1_Sheet1.Cells.Get(27, 7).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(27, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(27, 7).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(27, 7).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(27, 7).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(27, 7).Value = 628;
            this.FpSpread1_Sheet1.Cells.Get(27, 8).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(27, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(27, 8).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(27, 8).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(27, 8).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(27, 8).Value = 401;
            this.FpSpread1_Sheet1.Cells.Get(27, 9).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(27, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(27, 9).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(27, 9).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(27, 9).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(27, 9).Value = 417;
            this.FpSpread1_Sheet1.Cells.Get(27, 10).Border = complexBorder61;
            this.FpSpread1_Sheet1.Cells.Get(27, 10).Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(28, 5).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(28, 5).Value = "North";
            this.FpSpread1_Sheet1.Cells.Get(28, 6).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(28, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(28, 6).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(28, 6).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(28, 6).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(28, 6).Value = 475;
            this.FpSpread1_Sheet1.Cells.Get(28, 7).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(28, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(28, 7).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(28, 7).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(28, 7).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(28, 7).Value = 616;
            this.FpSpread1_Sheet1.Cells.Get(28, 8).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(28, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(28, 8).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(28, 8).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(28, 8).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(28, 8).Value = 461;
            this.FpSpread1_Sheet1.Cells.Get(28, 9).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(28, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(28, 9).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(28, 9).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(28, 9).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(28, 9).Value = 725;
            this.FpSpread1_Sheet1.Cells.Get(28, 10).Border = complexBorder62;
            this.FpSpread1_Sheet1.Cells.Get(28, 10).Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(29, 5).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(29, 5).Value = "West";
            this.FpSpread1_Sheet1.Cells.Get(29, 6).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(29, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(29, 6).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(29, 6).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(29, 6).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(29, 6).Value = 558;
            this.FpSpread1_Sheet1.Cells.Get(29, 7).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(29, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(29, 7).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(29, 7).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(29, 7).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(29, 7).Value = 532;
            this.FpSpread1_Sheet1.Cells.Get(29, 8).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(29, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(29, 8).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(29, 8).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(29, 8).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(29, 8).Value = 330;
            this.FpSpread1_Sheet1.Cells.Get(29, 9).Font = new System.Drawing.Font("Tahoma", 8.25F);
            this.FpSpread1_Sheet1.Cells.Get(29, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(29, 9).ParseFormatInfo)).CurrencyDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(29, 9).ParseFormatInfo)).CurrencyGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(29, 9).ParseFormatString = "C";
            this.FpSpread1_Sheet1.Cells.Get(29, 9).Value = 311;
            this.FpSpread1_Sheet1.Cells.Get(29, 10).Border = complexBorder63;
            this.FpSpread1_Sheet1.Cells.Get(29, 10).Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(33, 0).StyleName = "CaptionStyle";
            this.FpSpread1_Sheet1.Cells.Get(33, 0).Value = "Custom Sparkline :";
            this.FpSpread1_Sheet1.Cells.Get(34, 5).Font = new System.Drawing.Font("Tahoma", 8F, System.Drawing.FontStyle.Bold);
            this.FpSpread1_Sheet1.Cells.Get(34, 5).Value = "Bullet Sparkline:";
            this.FpSpread1_Sheet1.Cells.Get(35, 6).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(35, 6).Value = "Measure";
            this.FpSpread1_Sheet1.Cells.Get(35, 7).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(35, 7).Value = "Target";
            this.FpSpread1_Sheet1.Cells.Get(35, 8).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(35, 8).Value = "Maxi";
            this.FpSpread1_Sheet1.Cells.Get(35, 9).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(35, 9).Value = "Good";
            this.FpSpread1_Sheet1.Cells.Get(35, 10).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(35, 10).Value = "Bad";
            this.FpSpread1_Sheet1.Cells.Get(35, 11).StyleName = "SampleCaption";
            this.FpSpread1_Sheet1.Cells.Get(35, 11).Value = "Forecast";
            this.FpSpread1_Sheet1.Cells.Get(36, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
            this.FpSpread1_Sheet1.Cells.Get(36, 5).Value = "Accounting";
            this.FpSpread1_Sheet1.Cells.Get(36, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 6).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 6).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(36, 6).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(36, 6).Value = 70;
            this.FpSpread1_Sheet1.Cells.Get(36, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 7).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 7).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(36, 7).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(36, 7).Value = 135;
            this.FpSpread1_Sheet1.Cells.Get(36, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 8).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 8).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(36, 8).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(36, 8).Value = 200;
            this.FpSpread1_Sheet1.Cells.Get(36, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 9).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 9).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(36, 9).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(36, 9).Value = 100;
            this.FpSpread1_Sheet1.Cells.Get(36, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 10).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 10).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(36, 10).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(36, 10).Value = 30;
            this.FpSpread1_Sheet1.Cells.Get(36, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 11).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(36, 11).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(36, 11).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(36, 11).Value = 135;
            this.FpSpread1_Sheet1.Cells.Get(37, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
            this.FpSpread1_Sheet1.Cells.Get(37, 5).Value = "Finance";
            this.FpSpread1_Sheet1.Cells.Get(37, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 6).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 6).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(37, 6).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(37, 6).Value = 80;
            this.FpSpread1_Sheet1.Cells.Get(37, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 7).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 7).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(37, 7).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(37, 7).Value = 130;
            this.FpSpread1_Sheet1.Cells.Get(37, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 8).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 8).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(37, 8).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(37, 8).Value = 200;
            this.FpSpread1_Sheet1.Cells.Get(37, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 9).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 9).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(37, 9).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(37, 9).Value = 100;
            this.FpSpread1_Sheet1.Cells.Get(37, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 10).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 10).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(37, 10).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(37, 10).Value = 30;
            this.FpSpread1_Sheet1.Cells.Get(37, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 11).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(37, 11).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(37, 11).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(37, 11).Value = 130;
            this.FpSpread1_Sheet1.Cells.Get(38, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
            this.FpSpread1_Sheet1.Cells.Get(38, 5).Value = "HumanResource";
            this.FpSpread1_Sheet1.Cells.Get(38, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 6).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 6).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(38, 6).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(38, 6).Value = 85;
            this.FpSpread1_Sheet1.Cells.Get(38, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 7).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 7).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(38, 7).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(38, 7).Value = 120;
            this.FpSpread1_Sheet1.Cells.Get(38, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 8).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 8).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(38, 8).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(38, 8).Value = 200;
            this.FpSpread1_Sheet1.Cells.Get(38, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 9).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 9).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(38, 9).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(38, 9).Value = 90;
            this.FpSpread1_Sheet1.Cells.Get(38, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 10).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 10).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(38, 10).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(38, 10).Value = 30;
            this.FpSpread1_Sheet1.Cells.Get(38, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 11).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(38, 11).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(38, 11).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(38, 11).Value = 120;
            this.FpSpread1_Sheet1.Cells.Get(39, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
            this.FpSpread1_Sheet1.Cells.Get(39, 5).Value = "Quality Assurance";
            this.FpSpread1_Sheet1.Cells.Get(39, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 6).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 6).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(39, 6).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(39, 6).Value = 115;
            this.FpSpread1_Sheet1.Cells.Get(39, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 7).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 7).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(39, 7).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(39, 7).Value = 120;
            this.FpSpread1_Sheet1.Cells.Get(39, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 8).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 8).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(39, 8).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(39, 8).Value = 200;
            this.FpSpread1_Sheet1.Cells.Get(39, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 9).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 9).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(39, 9).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(39, 9).Value = 90;
            this.FpSpread1_Sheet1.Cells.Get(39, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 10).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 10).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(39, 10).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(39, 10).Value = 30;
            this.FpSpread1_Sheet1.Cells.Get(39, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 11).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(39, 11).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(39, 11).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(39, 11).Value = 120;
            this.FpSpread1_Sheet1.Cells.Get(40, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
            this.FpSpread1_Sheet1.Cells.Get(40, 5).Value = "R&D";
            this.FpSpread1_Sheet1.Cells.Get(40, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 6).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 6).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(40, 6).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(40, 6).Value = 110;
            this.FpSpread1_Sheet1.Cells.Get(40, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 7).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 7).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(40, 7).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(40, 7).Value = 150;
            this.FpSpread1_Sheet1.Cells.Get(40, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 8).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 8).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(40, 8).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(40, 8).Value = 200;
            this.FpSpread1_Sheet1.Cells.Get(40, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 9).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 9).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(40, 9).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(40, 9).Value = 120;
            this.FpSpread1_Sheet1.Cells.Get(40, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 10).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 10).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(40, 10).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(40, 10).Value = 30;
            this.FpSpread1_Sheet1.Cells.Get(40, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 11).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(40, 11).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(40, 11).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(40, 11).Value = 150;
            this.FpSpread1_Sheet1.Cells.Get(41, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
            this.FpSpread1_Sheet1.Cells.Get(41, 5).Value = "Sale and Marketing";
            this.FpSpread1_Sheet1.Cells.Get(41, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 6).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 6).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(41, 6).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(41, 6).Value = 90;
            this.FpSpread1_Sheet1.Cells.Get(41, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 7).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 7).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(41, 7).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(41, 7).Value = 140;
            this.FpSpread1_Sheet1.Cells.Get(41, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 8).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 8).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(41, 8).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(41, 8).Value = 200;
            this.FpSpread1_Sheet1.Cells.Get(41, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 9).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 9).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(41, 9).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(41, 9).Value = 110;
            this.FpSpread1_Sheet1.Cells.Get(41, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 10).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 10).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(41, 10).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(41, 10).Value = 30;
            this.FpSpread1_Sheet1.Cells.Get(41, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 11).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(41, 11).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(41, 11).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(41, 11).Value = 140;
            this.FpSpread1_Sheet1.Cells.Get(42, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
            this.FpSpread1_Sheet1.Cells.Get(42, 5).Value = "Tech Support";
            this.FpSpread1_Sheet1.Cells.Get(42, 6).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 6).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 6).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(42, 6).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(42, 6).Value = 60;
            this.FpSpread1_Sheet1.Cells.Get(42, 7).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 7).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 7).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(42, 7).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(42, 7).Value = 100;
            this.FpSpread1_Sheet1.Cells.Get(42, 8).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 8).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 8).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(42, 8).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(42, 8).Value = 200;
            this.FpSpread1_Sheet1.Cells.Get(42, 9).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 9).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 9).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(42, 9).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(42, 9).Value = 80;
            this.FpSpread1_Sheet1.Cells.Get(42, 10).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 10).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 10).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(42, 10).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(42, 10).Value = 30;
            this.FpSpread1_Sheet1.Cells.Get(42, 11).ParseFormatInfo = ((System.Globalization.NumberFormatInfo)(cultureInfo1.NumberFormat.Clone()));
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 11).ParseFormatInfo)).NumberDecimalDigits = 0;
            ((System.Globalization.NumberFormatInfo)(this.FpSpread1_Sheet1.Cells.Get(42, 11).ParseFormatInfo)).NumberGroupSizes = new int[] {
        0};
            this.FpSpread1_Sheet1.Cells.Get(42, 11).ParseFormatString = "n";
            this.FpSpread1_Sheet1.Cells.Get(42, 11).Value = 100;
            this.FpSpread1_Sheet1.Columns.Get(5).Width = 69F;
            this.FpSpread1_Sheet1.Columns.Get(6).Width = 69F;
            this.FpSpread1_Sheet1.Columns.Get(7).Width = 69F;
            this.FpSpread1_Sheet1.Columns.Get(8).Width = 69F;
            this.FpSpread1_Sheet1.Columns.Get(9).Width = 76F;
            this.FpSpread1_Sheet1.Columns.Get(10).Width = 106F;
            this.FpSpread1_Sheet1.Columns.Get(12).Width = 151F;
            this.FpSpread1_Sheet1.NotesContainer.BottomRow = 30;
            this.FpSpread1_Sheet1.NotesContainer.ContainedObjects.AddRange(new object[] {
            resources.GetObject("resource.ContainedObjects"),
            resources.GetObject("resource.ContainedObjects1"),
            resources.GetObject("resource.ContainedObjects2"),
            resources.GetObject("resource.ContainedObjects3")});
            this.FpSpread1_Sheet1.NotesContainer.FlipHorizontal = false;
            this.FpSpread1_Sheet1.NotesContainer.FlipVertical = false;
            this.FpSpread1_Sheet1.NotesContainer.IgnoreUpdateShapeLocation = false;
            this.FpSpread1_Sheet1.NotesContainer.LeftColumn = 0;
            this.FpSpread1_Sheet1.NotesContainer.Name = "spreadNotesContainer";
            this.FpSpread1_Sheet1.NotesContainer.RightColumn = 12;
            this.FpSpread1_Sheet1.NotesContainer.TopRow = 0;
            this.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = false;
            this.FpSpread1_Sheet1.Rows.Get(0).Height = 34F;
            this.FpSpread1_Sheet1.Rows.Get(13).Height = 34F;
            this.FpSpread1_Sheet1.Rows.Get(23).Height = 34F;
            this.FpSpread1_Sheet1.Rows.Get(33).Height = 40F;
            this.FpSpread1_Sheet1.SparklineContainer.Add(excelSparklineGroup1);
            excelSparklineGroup1.Renderer = new FarPoint.Win.Spread.ColumnSparklineRenderer();
            excelSparklineGroup1.Setting = excelSparklineSetting1;
            excelSparklineSetting1.HighMarkerColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(180)))), ((int)(((byte)(0)))));
            excelSparklineSetting1.LowMarkerColor = System.Drawing.Color.Red;
            excelSparklineSetting1.ShowHigh = true;
            excelSparklineSetting1.ShowLow = true;
            excelSparkline1.Column = 10;
            excelSparkline1.Formula = "RC[-5]:RC[-1]";
            excelSparkline1.Row = 4;
            excelSparklineGroup1.Add(excelSparkline1);
            this.FpSpread1_Sheet1.SparklineContainer.Add(excelSparklineGroup2);
            excelSparklineGroup2.Renderer = new FarPoint.Win.Spread.LineSparklineRenderer();
            excelSparklineGroup2.Setting = excelSparklineSetting2;
            excelSparklineSetting2.HighMarkerColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(180)))), ((int)(((byte)(0)))));
            excelSparklineSetting2.LowMarkerColor = System.Drawing.Color.Red;
            excelSparklineSetting2.MarkersColor = System.Drawing.Color.Black;
            excelSparklineSetting2.ShowHigh = true;
            excelSparklineSetting2.ShowLow = true;
            excelSparklineSetting2.ShowMarkers = true;
            excelSparkline2.Column = 10;
            excelSparkline2.Formula = "R[-1]C[-5]:R[-1]C[-1]";
            excelSparkline2.Row = 5;
            excelSparklineGroup2.Add(excelSparkline2);
            this.FpSpread1_Sheet1.SparklineContainer.Add(excelSparklineGroup3);
            excelSparklineGroup3.Renderer = new FarPoint.Win.Spread.WinLossSparklineRenderer();
            excelSparklineGroup3.Setting = excelSparklineSetting3;
            excelSparklineSetting3.ShowNegative = true;
            excelSparkline3.Column = 10;
            excelSparkline3.Formula = "RC[-5]:RC[-1]";
            excelSparkline3.Row = 8;
            excelSparklineGroup3.Add(excelSparkline3);
            this.FpSpread1_Sheet1.SparklineContainer.Add(excelSparklineGroup4);
            excelSparklineGroup4.Renderer = new FarPoint.Win.Spread.LineSparklineRenderer();
            excelSparklineGroup4.Setting = excelSparklineSetting4;
            excelSparklineSetting4.ShowFirst = true;
            excelSparklineSetting4.ShowHigh = true;
            excelSparklineSetting4.ShowLast = true;
            excelSparklineSetting4.ShowLow = true;
            excelSparklineSetting4.ShowMarkers = true;
            excelSparklineSetting4.ShowNegative = true;
            excelSparkline4.Column = 10;
            excelSparkline4.Formula = "RC[-5]:RC[-1]";
            excelSparkline4.Row = 16;
            excelSparklineGroup4.Add(excelSparkline4);
            this.FpSpread1_Sheet1.SparklineContainer.Add(excelSparklineGroup5);
            excelSparklineGroup5.Renderer = new FarPoint.Win.Spread.ColumnSparklineRenderer();
            excelSparklineGroup5.Setting = excelSparklineSetting5;
            excelSparklineSetting5.HighMarkerColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(180)))), ((int)(((byte)(0)))));
            excelSparklineSetting5.LowMarkerColor = System.Drawing.Color.Red;
            excelSparklineSetting5.ShowHigh = true;
            excelSparklineSetting5.ShowLow = true;
            excelSparkline5.Column = 10;
            excelSparkline5.Formula = "RC[-4]:RC[-1]";
            excelSparkline5.Row = 26;
            excelSparklineGroup5.Add(excelSparkline5);
            excelSparkline6.Column = 10;
            excelSparkline6.Formula = "RC[-4]:RC[-1]";
            excelSparkline6.Row = 27;
            excelSparklineGroup5.Add(excelSparkline6);
            excelSparkline7.Column = 10;
            excelSparkline7.Formula = "RC[-4]:RC[-1]";
            excelSparkline7.Row = 28;
            excelSparklineGroup5.Add(excelSparkline7);
            excelSparkline8.Column = 10;
            excelSparkline8.Formula = "RC[-4]:RC[-1]";
            excelSparkline8.Row = 29;
            excelSparklineGroup5.Add(excelSparkline8);
            this.FpSpread1_Sheet1.SetNoteBounds(4, 10, 17, -20, 100, 32);
            this.FpSpread1_Sheet1.SetNoteBounds(5, 10, 23, 10, 94, 32);
            this.FpSpread1_Sheet1.SetNoteBounds(8, 10, 14, 10, 103, 32);
            this.FpSpread1_Sheet1.SetNoteBounds(26, 10, 10, 10, 93, 57);
            // Restore reference style to default
            this.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1;
            this.MenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.SparklineToolStripMenuItem});
            this.MenuStrip1.Location = new System.Drawing.Point(0, 0);
            this.MenuStrip1.Name = "MenuStrip1";
            this.MenuStrip1.Size = new System.Drawing.Size(994, 24);
            this.MenuStrip1.TabIndex = 3;
            this.MenuStrip1.Text = "MenuStrip1";
            // 
            // SparklineToolStripMenuItem
            // 
            this.SparklineToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.NewToolStripMenuItem,
            this.ToolStripMenuItem1,
            this.EditToolStripMenuItem,
            this.HiddenEmptyCellsToolStripMenuItem,
            this.SwitchRowColumnToolStripMenuItem,
            this.ToolStripMenuItem2,
            this.ColorToolStripMenuItem,
            this.MarkersToolStripMenuItem,
            this.MarkerColorsToolStripMenuItem,
            this.ToolStripMenuItem3,
            this.AxisToolStripMenuItem,
            this.ToolStripMenuItem6,
            this.GroupSparklinesToolStripMenuItem,
            this.UngroupSparklinesToolStripMenuItem,
            this.ClearSparklinesToolStripMenuItem});
            this.SparklineToolStripMenuItem.Name = "SparklineToolStripMenuItem";
            this.SparklineToolStripMenuItem.Size = new System.Drawing.Size(67, 20);
            this.SparklineToolStripMenuItem.Text = "&Sparkline";
            this.SparklineToolStripMenuItem.DropDownOpening += new System.EventHandler(this.SparklineToolStripMenuItem_DropDownOpening);
            // 
            // NewToolStripMenuItem
            // 
            this.NewToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.LineSparklineToolStripMenuItem,
            this.ColumnSparklineToolStripMenuItem,
            this.WinLossSparklineToolStripMenuItem,
            this.bulletChartSparklineToolStripMenuItem});
            this.NewToolStripMenuItem.Name = "NewToolStripMenuItem";
            this.NewToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.NewToolStripMenuItem.Text = "&New";
            // 
            // LineSparklineToolStripMenuItem
            // 
            this.LineSparklineToolStripMenuItem.Name = "LineSparklineToolStripMenuItem";
            this.LineSparklineToolStripMenuItem.Size = new System.Drawing.Size(196, 22);
            this.LineSparklineToolStripMenuItem.Text = "Line Sparkline...";
            this.LineSparklineToolStripMenuItem.Click += new System.EventHandler(this.LineSparklineToolStripMenuItem_Click);
            // 
            // ColumnSparklineToolStripMenuItem
            // 
            this.ColumnSparklineToolStripMenuItem.Name = "ColumnSparklineToolStripMenuItem";
            this.ColumnSparklineToolStripMenuItem.Size = new System.Drawing.Size(196, 22);
            this.ColumnSparklineToolStripMenuItem.Text = "Column Sparkline...";
            this.ColumnSparklineToolStripMenuItem.Click += new System.EventHandler(this.ColumnSparklineToolStripMenuItem_Click);
            // 
            // WinLossSparklineToolStripMenuItem
            // 
            this.WinLossSparklineToolStripMenuItem.Name = "WinLossSparklineToolStripMenuItem";
            this.WinLossSparklineToolStripMenuItem.Size = new System.Drawing.Size(196, 22);
            this.WinLossSparklineToolStripMenuItem.Text = "Win/Loss Sparkline...";
            this.WinLossSparklineToolStripMenuItem.Click += new System.EventHandler(this.WinLossSparklineToolStripMenuItem_Click);
            // 
            // bulletChartSparklineToolStripMenuItem
            // 
            this.bulletChartSparklineToolStripMenuItem.Name = "bulletChartSparklineToolStripMenuItem";
            this.bulletChartSparklineToolStripMenuItem.Size = new System.Drawing.Size(196, 22);
            this.bulletChartSparklineToolStripMenuItem.Text = "Bullet Chart Sparkline...";
            this.bulletChartSparklineToolStripMenuItem.Click += new System.EventHandler(this.bulletChartSparklineToolStripMenuItem_Click);
            // 
            // ToolStripMenuItem1
            // 
            this.ToolStripMenuItem1.Name = "ToolStripMenuItem1";
            this.ToolStripMenuItem1.Size = new System.Drawing.Size(198, 6);
            // 
            // EditToolStripMenuItem
            // 
            this.EditToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.EditGroupDataToolStripMenuItem,
            this.EditSparklineToolStripMenuItem});
            this.EditToolStripMenuItem.Name = "EditToolStripMenuItem";
            this.EditToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.EditToolStripMenuItem.Text = "&Edit";
            // 
            // EditGroupDataToolStripMenuItem
            // 
            this.EditGroupDataToolStripMenuItem.Name = "EditGroupDataToolStripMenuItem";
            this.EditGroupDataToolStripMenuItem.Size = new System.Drawing.Size(265, 22);
            this.EditGroupDataToolStripMenuItem.Text = "&Group Location and Data...";
            this.EditGroupDataToolStripMenuItem.Click += new System.EventHandler(this.EditGroupDataToolStripMenuItem_Click);
            // 
            // EditSparklineToolStripMenuItem
            // 
            this.EditSparklineToolStripMenuItem.Name = "EditSparklineToolStripMenuItem";
            this.EditSparklineToolStripMenuItem.Size = new System.Drawing.Size(265, 22);
            this.EditSparklineToolStripMenuItem.Text = "Single Sparkline Location and Data...";
            this.EditSparklineToolStripMenuItem.Click += new System.EventHandler(this.EditSparklineToolStripMenuItem_Click);
            // 
            // HiddenEmptyCellsToolStripMenuItem
            // 
            this.HiddenEmptyCellsToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.ShowEmptyCellsAsToolStripMenuItem,
            this.ShowDataInHiddenRowsAndColumnsToolStripMenuItem});
            this.HiddenEmptyCellsToolStripMenuItem.Name = "HiddenEmptyCellsToolStripMenuItem";
            this.HiddenEmptyCellsToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.HiddenEmptyCellsToolStripMenuItem.Text = "&Hidden and Empty Cells";
            this.HiddenEmptyCellsToolStripMenuItem.DropDownOpening += new System.EventHandler(this.HiddenEmptyCellsToolStripMenuItem_DropDownOpening);
            // 
            // ShowEmptyCellsAsToolStripMenuItem
            // 
            this.ShowEmptyCellsAsToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.GapsToolStripMenuItem,
            this.ZeroToolStripMenuItem,
            this.ConnectToolStripMenuItem});
            this.ShowEmptyCellsAsToolStripMenuItem.Name = "ShowEmptyCellsAsToolStripMenuItem";
            this.ShowEmptyCellsAsToolStripMenuItem.Size = new System.Drawing.Size(290, 22);
            this.ShowEmptyCellsAsToolStripMenuItem.Text = "Show &Empty Cells As";
            this.ShowEmptyCellsAsToolStripMenuItem.DropDownOpening += new System.EventHandler(this.ShowEmptyCellsAsToolStripMenuItem_DropDownOpening);
            // 
            // GapsToolStripMenuItem
            // 
            this.GapsToolStripMenuItem.Name = "GapsToolStripMenuItem";
            this.GapsToolStripMenuItem.Size = new System.Drawing.Size(235, 22);
            this.GapsToolStripMenuItem.Text = "&Gaps";
            this.GapsToolStripMenuItem.Click += new System.EventHandler(this.GapsToolStripMenuItem_Click);
            // 
            // ZeroToolStripMenuItem
            // 
            this.ZeroToolStripMenuItem.Name = "ZeroToolStripMenuItem";
            this.ZeroToolStripMenuItem.Size = new System.Drawing.Size(235, 22);
            this.ZeroToolStripMenuItem.Text = "&Zero";
            this.ZeroToolStripMenuItem.Click += new System.EventHandler(this.ZeroToolStripMenuItem_Click);
            // 
            // ConnectToolStripMenuItem
            // 
            this.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem";
            this.ConnectToolStripMenuItem.Size = new System.Drawing.Size(235, 22);
            this.ConnectToolStripMenuItem.Text = "&Connect Data Points With Line";
            this.ConnectToolStripMenuItem.Click += new System.EventHandler(this.ConnectToolStripMenuItem_Click);
            // 
            // ShowDataInHiddenRowsAndColumnsToolStripMenuItem
            // 
            this.ShowDataInHiddenRowsAndColumnsToolStripMenuItem.Name = "ShowDataInHiddenRowsAndColumnsToolStripMenuItem";
            this.ShowDataInHiddenRowsAndColumnsToolStripMenuItem.Size = new System.Drawing.Size(290, 22);
            this.ShowDataInHiddenRowsAndColumnsToolStripMenuItem.Text = "&Show Data in Hidden Rows and Columns";
            this.ShowDataInHiddenRowsAndColumnsToolStripMenuItem.Click += new System.EventHandler(this.ShowDataInHiddenRowsAndColumnsToolStripMenuItem_Click);
            // 
            // SwitchRowColumnToolStripMenuItem
            // 
            this.SwitchRowColumnToolStripMenuItem.Name = "SwitchRowColumnToolStripMenuItem";
            this.SwitchRowColumnToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.SwitchRowColumnToolStripMenuItem.Text = "&Switch Row/Column";
            this.SwitchRowColumnToolStripMenuItem.Click += new System.EventHandler(this.SwitchRowColumnToolStripMenuItem_Click);
            // 
            // ToolStripMenuItem2
            // 
            this.ToolStripMenuItem2.Name = "ToolStripMenuItem2";
            this.ToolStripMenuItem2.Size = new System.Drawing.Size(198, 6);
            // 
            // ColorToolStripMenuItem
            // 
            this.ColorToolStripMenuItem.Name = "ColorToolStripMenuItem";
            this.ColorToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.ColorToolStripMenuItem.Text = "&Color...";
            this.ColorToolStripMenuItem.Click += new System.EventHandler(this.ColorToolStripMenuItem_Click);
            // 
            // MarkersToolStripMenuItem
            // 
            this.MarkersToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.HighPointToolStripMenuItem,
            this.LowPointToolStripMenuItem,
            this.NegativePointToolStripMenuItem,
            this.FirstPointToolStripMenuItem,
            this.LastPointToolStripMenuItem,
            this.MarkersToolStripMenuItem1});
            this.MarkersToolStripMenuItem.Name = "MarkersToolStripMenuItem";
            this.MarkersToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.MarkersToolStripMenuItem.Text = "&Markers";
            this.MarkersToolStripMenuItem.DropDownOpening += new System.EventHandler(this.MarkersToolStripMenuItem_DropDownOpening);
            // 
            // HighPointToolStripMenuItem
            // 
            this.HighPointToolStripMenuItem.Name = "HighPointToolStripMenuItem";
            this.HighPointToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
            this.HighPointToolStripMenuItem.Text = "&High Point";
            this.HighPointToolStripMenuItem.Click += new System.EventHandler(this.HighPointToolStripMenuItem_Click);
            // 
            // LowPointToolStripMenuItem
            // 
            this.LowPointToolStripMenuItem.Name = "LowPointToolStripMenuItem";
            this.LowPointToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
            this.LowPointToolStripMenuItem.Text = "&Low Point";
            this.LowPointToolStripMenuItem.Click += new System.EventHandler(this.LowPointToolStripMenuItem_Click);
            // 
            // NegativePointToolStripMenuItem
            // 
            this.NegativePointToolStripMenuItem.Name = "NegativePointToolStripMenuItem";
            this.NegativePointToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
            this.NegativePointToolStripMenuItem.Text = "&Negative Point";
            this.NegativePointToolStripMenuItem.Click += new System.EventHandler(this.NegativePointToolStripMenuItem_Click);
            // 
            // FirstPointToolStripMenuItem
            // 
            this.FirstPointToolStripMenuItem.Name = "FirstPointToolStripMenuItem";
            this.FirstPointToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
            this.FirstPointToolStripMenuItem.Text = "&First Point";
            this.FirstPointToolStripMenuItem.Click += new System.EventHandler(this.FirstPointToolStripMenuItem_Click);
            // 
            // LastPointToolStripMenuItem
            // 
            this.LastPointToolStripMenuItem.Name = "LastPointToolStripMenuItem";
            this.LastPointToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
            this.LastPointToolStripMenuItem.Text = "&Last Point";
            this.LastPointToolStripMenuItem.Click += new System.EventHandler(this.LastPointToolStripMenuItem_Click);
            // 
            // MarkersToolStripMenuItem1
            // 
            this.MarkersToolStripMenuItem1.Name = "MarkersToolStripMenuItem1";
            this.MarkersToolStripMenuItem1.Size = new System.Drawing.Size(152, 22);
            this.MarkersToolStripMenuItem1.Text = "&Markers";
            this.MarkersToolStripMenuItem1.Click += new System.EventHandler(this.MarkersToolStripMenuItem1_Click);
            // 
            // MarkerColorsToolStripMenuItem
            // 
            this.MarkerColorsToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.NegativePointsColorToolStripMenuItem,
            this.MarkersColorToolStripMenuItem2,
            this.HighPointColorToolStripMenuItem1,
            this.LowPointColorToolStripMenuItem1,
            this.FirstPointColorToolStripMenuItem1,
            this.LastPointColorToolStripMenuItem1});
            this.MarkerColorsToolStripMenuItem.Name = "MarkerColorsToolStripMenuItem";
            this.MarkerColorsToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.MarkerColorsToolStripMenuItem.Text = "Marker C&olors";
            // 
            // NegativePointsColorToolStripMenuItem
            // 
            this.NegativePointsColorToolStripMenuItem.Name = "NegativePointsColorToolStripMenuItem";
            this.NegativePointsColorToolStripMenuItem.Size = new System.Drawing.Size(166, 22);
            this.NegativePointsColorToolStripMenuItem.Text = "&Negative Points...";
            this.NegativePointsColorToolStripMenuItem.Click += new System.EventHandler(this.NegativePointsColorToolStripMenuItem_Click);
            // 
            // MarkersColorToolStripMenuItem2
            // 
            this.MarkersColorToolStripMenuItem2.Name = "MarkersColorToolStripMenuItem2";
            this.MarkersColorToolStripMenuItem2.Size = new System.Drawing.Size(166, 22);
            this.MarkersColorToolStripMenuItem2.Text = "&Markers...";
            this.MarkersColorToolStripMenuItem2.Click += new System.EventHandler(this.MarkersColorToolStripMenuItem2_Click);
            // 
            // HighPointColorToolStripMenuItem1
            // 
            this.HighPointColorToolStripMenuItem1.Name = "HighPointColorToolStripMenuItem1";
            this.HighPointColorToolStripMenuItem1.Size = new System.Drawing.Size(166, 22);
            this.HighPointColorToolStripMenuItem1.Text = "&High Point...";
            this.HighPointColorToolStripMenuItem1.Click += new System.EventHandler(this.HighPointColorToolStripMenuItem1_Click);
            // 
            // LowPointColorToolStripMenuItem1
            // 
            this.LowPointColorToolStripMenuItem1.Name = "LowPointColorToolStripMenuItem1";
            this.LowPointColorToolStripMenuItem1.Size = new System.Drawing.Size(166, 22);
            this.LowPointColorToolStripMenuItem1.Text = "&Low Point...";
            this.LowPointColorToolStripMenuItem1.Click += new System.EventHandler(this.LowPointColorToolStripMenuItem1_Click);
            // 
            // FirstPointColorToolStripMenuItem1
            // 
            this.FirstPointColorToolStripMenuItem1.Name = "FirstPointColorToolStripMenuItem1";
            this.FirstPointColorToolStripMenuItem1.Size = new System.Drawing.Size(166, 22);
            this.FirstPointColorToolStripMenuItem1.Text = "&First Point...";
            this.FirstPointColorToolStripMenuItem1.Click += new System.EventHandler(this.FirstPointColorToolStripMenuItem1_Click);
            // 
            // LastPointColorToolStripMenuItem1
            // 
            this.LastPointColorToolStripMenuItem1.Name = "LastPointColorToolStripMenuItem1";
            this.LastPointColorToolStripMenuItem1.Size = new System.Drawing.Size(166, 22);
            this.LastPointColorToolStripMenuItem1.Text = "&Last Point...";
            this.LastPointColorToolStripMenuItem1.Click += new System.EventHandler(this.LastPointColorToolStripMenuItem1_Click);
            // 
            // ToolStripMenuItem3
            // 
            this.ToolStripMenuItem3.Name = "ToolStripMenuItem3";
            this.ToolStripMenuItem3.Size = new System.Drawing.Size(198, 6);
            // 
            // AxisToolStripMenuItem
            // 
            this.AxisToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.AxisGeneralToolStripMenuItem,
            this.AxisDateToolStripMenuItem,
            this.ToolStripMenuItem4,
            this.ShowAxisToolStripMenuItem,
            this.PlotDataRightToLeftToolStripMenuItem,
            this.ToolStripMenuItem5,
            this.VerticalAxisMinimumToolStripMenuItem,
            this.VerticalAxisMaximumToolStripMenuItem});
            this.AxisToolStripMenuItem.Name = "AxisToolStripMenuItem";
            this.AxisToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.AxisToolStripMenuItem.Text = "&Axis";
            this.AxisToolStripMenuItem.DropDownOpening += new System.EventHandler(this.AxisToolStripMenuItem_DropDownOpening);
            // 
            // AxisGeneralToolStripMenuItem
            // 
            this.AxisGeneralToolStripMenuItem.Name = "AxisGeneralToolStripMenuItem";
            this.AxisGeneralToolStripMenuItem.Size = new System.Drawing.Size(194, 22);
            this.AxisGeneralToolStripMenuItem.Text = "&General";
            this.AxisGeneralToolStripMenuItem.Click += new System.EventHandler(this.AxisGeneralToolStripMenuItem_Click);
            // 
            // AxisDateToolStripMenuItem
            // 
            this.AxisDateToolStripMenuItem.Name = "AxisDateToolStripMenuItem";
            this.AxisDateToolStripMenuItem.Size = new System.Drawing.Size(194, 22);
            this.AxisDateToolStripMenuItem.Text = "&Date...";
            this.AxisDateToolStripMenuItem.Click += new System.EventHandler(this.AxisDateToolStripMenuItem_Click);
            // 
            // ToolStripMenuItem4
            // 
            this.ToolStripMenuItem4.Name = "ToolStripMenuItem4";
            this.ToolStripMenuItem4.Size = new System.Drawing.Size(191, 6);
            // 
            // ShowAxisToolStripMenuItem
            // 
            this.ShowAxisToolStripMenuItem.Name = "ShowAxisToolStripMenuItem";
            this.ShowAxisToolStripMenuItem.Size = new System.Drawing.Size(194, 22);
            this.ShowAxisToolStripMenuItem.Text = "&Show Axis";
            this.ShowAxisToolStripMenuItem.Click += new System.EventHandler(this.ShowAxisToolStripMenuItem_Click);
            // 
            // PlotDataRightToLeftToolStripMenuItem
            // 
            this.PlotDataRightToLeftToolStripMenuItem.Name = "PlotDataRightToLeftToolStripMenuItem";
            this.PlotDataRightToLeftToolStripMenuItem.Size = new System.Drawing.Size(194, 22);
            this.PlotDataRightToLeftToolStripMenuItem.Text = "&Plot Data Right To Left";
            this.PlotDataRightToLeftToolStripMenuItem.Click += new System.EventHandler(this.PlotDataRightToLeftToolStripMenuItem_Click);
            // 
            // ToolStripMenuItem5
            // 
            this.ToolStripMenuItem5.Name = "ToolStripMenuItem5";
            this.ToolStripMenuItem5.Size = new System.Drawing.Size(191, 6);
            // 
            // VerticalAxisMinimumToolStripMenuItem
            // 
            this.VerticalAxisMinimumToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MinimumAutomaticToolStripMenuItem,
            this.MinimumSameToolStripMenuItem,
            this.MinimumCustomToolStripMenuItem});
            this.VerticalAxisMinimumToolStripMenuItem.Name = "VerticalAxisMinimumToolStripMenuItem";
            this.VerticalAxisMinimumToolStripMenuItem.Size = new System.Drawing.Size(194, 22);
            this.VerticalAxisMinimumToolStripMenuItem.Text = "&Vertical Axis Minimum";
            this.VerticalAxisMinimumToolStripMenuItem.DropDownOpening += new System.EventHandler(this.VerticalAxisMinimumToolStripMenuItem_DropDownOpening);
            // 
            // MinimumAutomaticToolStripMenuItem
            // 
            this.MinimumAutomaticToolStripMenuItem.Name = "MinimumAutomaticToolStripMenuItem";
            this.MinimumAutomaticToolStripMenuItem.Size = new System.Drawing.Size(227, 22);
            this.MinimumAutomaticToolStripMenuItem.Text = "&Automatic for Each Sparkline";
            this.MinimumAutomaticToolStripMenuItem.Click += new System.EventHandler(this.MinimumAutomaticToolStripMenuItem_Click);
            // 
            // MinimumSameToolStripMenuItem
            // 
            this.MinimumSameToolStripMenuItem.Name = "MinimumSameToolStripMenuItem";
            this.MinimumSameToolStripMenuItem.Size = new System.Drawing.Size(227, 22);
            this.MinimumSameToolStripMenuItem.Text = "&Same for Each Sparkline";
            this.MinimumSameToolStripMenuItem.Click += new System.EventHandler(this.MinimumSameToolStripMenuItem_Click);
            // 
            // MinimumCustomToolStripMenuItem
            // 
            this.MinimumCustomToolStripMenuItem.Name = "MinimumCustomToolStripMenuItem";
            this.MinimumCustomToolStripMenuItem.Size = new System.Drawing.Size(227, 22);
            this.MinimumCustomToolStripMenuItem.Text = "&Custom Value...";
            this.MinimumCustomToolStripMenuItem.Click += new System.EventHandler(this.MinimumCustomToolStripMenuItem_Click);
            // 
            // VerticalAxisMaximumToolStripMenuItem
            // 
            this.VerticalAxisMaximumToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MaximumAutomaticToolStripMenuItem,
            this.MaximumSameToolStripMenuItem,
            this.MaximumCustomToolStripMenuItem});
            this.VerticalAxisMaximumToolStripMenuItem.Name = "VerticalAxisMaximumToolStripMenuItem";
            this.VerticalAxisMaximumToolStripMenuItem.Size = new System.Drawing.Size(194, 22);
            this.VerticalAxisMaximumToolStripMenuItem.Text = "Vertical Axis &Maximum";
            this.VerticalAxisMaximumToolStripMenuItem.DropDownOpening += new System.EventHandler(this.VerticalAxisMaximumToolStripMenuItem_DropDownOpening);
            // 
            // MaximumAutomaticToolStripMenuItem
            // 
            this.MaximumAutomaticToolStripMenuItem.Name = "MaximumAutomaticToolStripMenuItem";
            this.MaximumAutomaticToolStripMenuItem.Size = new System.Drawing.Size(227, 22);
            this.MaximumAutomaticToolStripMenuItem.Text = "&Automatic for Each Sparkline";
            this.MaximumAutomaticToolStripMenuItem.Click += new System.EventHandler(this.MaximumAutomaticToolStripMenuItem_Click);
            // 
            // MaximumSameToolStripMenuItem
            // 
            this.MaximumSameToolStripMenuItem.Name = "MaximumSameToolStripMenuItem";
            this.MaximumSameToolStripMenuItem.Size = new System.Drawing.Size(227, 22);
            this.MaximumSameToolStripMenuItem.Text = "&Same for Each Sparkline";
            this.MaximumSameToolStripMenuItem.Click += new System.EventHandler(this.MaximumSameToolStripMenuItem_Click);
            // 
            // MaximumCustomToolStripMenuItem
            // 
            this.MaximumCustomToolStripMenuItem.Name = "MaximumCustomToolStripMenuItem";
            this.MaximumCustomToolStripMenuItem.Size = new System.Drawing.Size(227, 22);
            this.MaximumCustomToolStripMenuItem.Text = "&Custom Value...";
            this.MaximumCustomToolStripMenuItem.Click += new System.EventHandler(this.MaximumCustomToolStripMenuItem_Click);
            // 
            // ToolStripMenuItem6
            // 
            this.ToolStripMenuItem6.Name = "ToolStripMenuItem6";
            this.ToolStripMenuItem6.Size = new System.Drawing.Size(198, 6);
            // 
            // GroupSparklinesToolStripMenuItem
            // 
            this.GroupSparklinesToolStripMenuItem.Name = "GroupSparklinesToolStripMenuItem";
            this.GroupSparklinesToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.GroupSparklinesToolStripMenuItem.Text = "&Group";
            this.GroupSparklinesToolStripMenuItem.Click += new System.EventHandler(this.GroupSparklinesToolStripMenuItem_Click);
            // 
            // UngroupSparklinesToolStripMenuItem
            // 
            this.UngroupSparklinesToolStripMenuItem.Name = "UngroupSparklinesToolStripMenuItem";
            this.UngroupSparklinesToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.UngroupSparklinesToolStripMenuItem.Text = "&Ungroup";
            this.UngroupSparklinesToolStripMenuItem.Click += new System.EventHandler(this.UngroupSparklinesToolStripMenuItem_Click);
            // 
            // ClearSparklinesToolStripMenuItem
            // 
            this.ClearSparklinesToolStripMenuItem.Name = "ClearSparklinesToolStripMenuItem";
            this.ClearSparklinesToolStripMenuItem.Size = new System.Drawing.Size(201, 22);
            this.ClearSparklinesToolStripMenuItem.Text = "C&lear";
            this.ClearSparklinesToolStripMenuItem.Click += new System.EventHandler(this.ClearSparklinesToolStripMenuItem_Click);
            // 
            // SparkLineForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.ClientSize = new System.Drawing.Size(994, 713);
            this.Controls.Add(this.FpSpread1);
            this.Controls.Add(this.MenuStrip1);
            this.Name = "SparkLineForm";
            this.Text = "Sparklines";
            this.Load += new System.EventHandler(this.V6Features_Load);
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1_Sheet1)).EndInit();
            this.MenuStrip1.ResumeLayout(false);
            this.MenuStrip1.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

		}
	}
}
