/*
 * Shows a two-column selection grid where the user picks one of three reports in a combo cell,
 * enters begin and end dates, and presses a Run Report button cell. The button handler reads those
 * cells, fills in missing dates, resets the grid and dispatches by combo index. The two database
 * reports fetch a table, merge adjacent rows sharing a key into one grid row, and append a gray
 * SUM formula row. Opening an archive loads an Excel file into the same grid instead.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using System.Data.SqlClient;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using valmeNia;

namespace OrderEntry
{
	public class reportsProducts : System.Windows.Forms.Form
	{
        /// <summary>
        /// Used as the cell type of the merged column header cell in the selection grid.
        /// </summary>
        GreenGradientHeader GreenGradientHeader = new GreenGradientHeader();
		fpOrderEntry.fpOrderEntry objFrm;

		private string begindate;
		private string enddate;
        /// <summary>
        /// Horizontal scale factor recorded by ScaleControl; InitDateSpread divides the selection
        /// column widths by it. It stays 1 until scaling happens.
        /// </summary>
        private float dpiScale = 1f;

		private System.ComponentModel.IContainer components;
		private FarPoint.Win.Spread.FpSpread ssReport;
		internal FarPoint.Win.Spread.SheetView ssReport_Sheet1;
		internal System.Windows.Forms.Label lbText;
		internal System.Windows.Forms.OpenFileDialog OpenFileDialog1;

		#region Windows Form Designer generated code

		public reportsProducts(fpOrderEntry.fpOrderEntry objfrm) : base()
		{
			//This call is required by the Windows Form Designer.
            Load += new EventHandler(reportsProducts_Load);
            // The designer font size is multiplied by 96/72, so a 9-point size becomes 12 pixels.
            InitializeComponent();
			objFrm = objfrm;
			this.BackColor = objfrm.fmrBackColor;

            // convert from DPI of designer (72) to the actual resolution we are running at
            this.Font = new Font(this.Font.FontFamily, this.Font.Size * 96 / 72, GraphicsUnit.Pixel);
		}

        private void reportsProducts_Load(object sender, EventArgs e)
        {
            // Stays hidden until GetReportandDates has built the selection grid and shows it
            // again.
            ssReport.Visible = false;
            ListReports();
        }

        public reportsProducts()
		{
            Load += new EventHandler(reportsProducts_Load);
            //This call is required by the Windows Form Designer.
            InitializeComponent();
            // convert from DPI of designer (72) to the actual resolution we are running at
            this.Font = new Font(this.Font.FontFamily, this.Font.Size * 96 / 72, GraphicsUnit.Pixel);
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.ssReport = new FarPoint.Win.Spread.FpSpread();
			this.ssReport_Sheet1 = new FarPoint.Win.Spread.SheetView();
			this.lbText = new System.Windows.Forms.Label();
			this.OpenFileDialog1 = new System.Windows.Forms.OpenFileDialog();
			((System.ComponentModel.ISupportInitialize)(this.ssReport)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.ssReport_Sheet1)).BeginInit();
			this.SuspendLayout();
			// 
			// ssReport
			// 
			this.ssReport.About = "BETA";
			this.ssReport.Location = new System.Drawing.Point(21, 64);
			this.ssReport.Name = "ssReport";
			this.ssReport.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
			this.ssReport_Sheet1});
			this.ssReport.Size = new System.Drawing.Size(635, 309);
			this.ssReport.TabIndex = 0;
			this.ssReport.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.Normal;
			this.ssReport.ComboSelChange += new FarPoint.Win.Spread.EditorNotifyEventHandler(this.ssReport_ComboSelChange);
			this.ssReport.ButtonClicked += new FarPoint.Win.Spread.EditorNotifyEventHandler(this.ssReport_ButtonClicked);
			// 
			// ssReport_Sheet1
			// 
			this.ssReport_Sheet1.Reset();
			this.ssReport_Sheet1.SheetName = "Sheet1";
			// 
			// lbText
			// 
			this.lbText.Font = new System.Drawing.Font("Papyrus", 11F);
			this.lbText.Location = new System.Drawing.Point(27, 12);
			this.lbText.Name = "lbText";
			this.lbText.Size = new System.Drawing.Size(637, 52);
			this.lbText.TabIndex = 1;
			this.lbText.Text = "Label1";
			// 
			// reportsProducts
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
			this.BackColor = System.Drawing.Color.White;
			this.ClientSize = new System.Drawing.Size(682, 393);
			this.Controls.Add(this.lbText);
			this.Controls.Add(this.ssReport);
			this.Name = "reportsProducts";
			this.Text = "Reports";
			((System.ComponentModel.ISupportInitialize)(this.ssReport)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.ssReport_Sheet1)).EndInit();
			this.ResumeLayout(false);
		}
		#endregion
        /// <summary>
        /// Entry point for the selection view. It sets the instructions text and then builds the
        /// grid.
        /// </summary>
        public void ListReports()
		{
			lbText.Text = "Select the desired report, enter the Begin and End reporting dates if prompted, then press the Run Report button to generate the report.";

            GetReportandDates();
		}

		/// <summary>
		/// Layout: row 0 holds the report combo, row 1 stays empty, rows 2 and 3 hold the begin and
		/// end dates, and row 4 holds the Run Report button. ssReport_ButtonClicked reads these
		/// exact cells.
		/// </summary>
		public void GetReportandDates()
		{
			InitDateSpread();

			//pass the reports through to the spread

			ssReport.Sheets[0].Columns[0].Label = "Select Report and Dates";


			ssReport.Sheets[0].SetValue(0,0, "Select the desired report:");

			ssReport.Sheets[0].SetValue(2,0, "Select the Begin Date:");
			ssReport.Sheets[0].SetValue(3,0, "Select the End Date:");

			//set up the Combo;
			ComboBoxCellType LDComboCellType1 = new ComboBoxCellType();
			// This order defines the index stored in cell (0,1): 0 Product Sales, 1 Daily Sales, 2
			// Excel Archive. Both event handlers compare against these numbers.
			string[] values = {"Product Sales", "Daily Sales", "Excel Archive"};
			
			
			LDComboCellType1.Items = values;
			// Stores the selected position as an int rather than the text, which the cast in
			// ssReport_ButtonClicked depends on.
			LDComboCellType1.EditorValue = EditorValue.Index;
			ssReport.Sheets[0].Cells[0,1].CellType = LDComboCellType1;

			//set up the Date Boxes
			DateTimeCellType dateCellType = new DateTimeCellType();
			ssReport.Sheets[0].Cells[2, 1, 3, 1].CellType = dateCellType;

			//Set up the Button
			ButtonCellType btncelltype = new ButtonCellType();
			btncelltype.Text = "Run Report";
			ssReport.Sheets[0].Cells[4,1].CellType = btncelltype;

			ssReport.Visible = true;

		}

        protected override void ScaleControl(SizeF factor, BoundsSpecified specified)
        {
            // With AutoScaleDimensions at 96 DPI, running at 144 DPI gives a factor of 1.5.
            this.dpiScale = factor.Width;
            base.ScaleControl(factor, specified);
        }
		public void InitDateSpread()
		{
			ssReport.HorizontalScrollBarPolicy = ScrollBarPolicy.Never;
			ssReport.VerticalScrollBarPolicy = ScrollBarPolicy.Never;
            ssReport.Width = 460;
            ssReport.Height = 200;
			ssReport.Sheets[0].GrayAreaBackColor = Color.White;
			ssReport.Sheets[0].ColumnCount = 2;
			ssReport.Sheets[0].RowCount = 5;

			ssReport.Sheets[0].Rows.Default.Height = 25;
			ssReport.Sheets[0].RowHeader.Visible = false;

			// The value is truncated to a whole number. At a factor of 1.5, 260 / 1.5 = 173.33
			// becomes 173, and 194 becomes 129.
			ssReport.Sheets[0].Columns[0].Width = (float)(int)(260 / dpiScale);

			ssReport.Sheets[0].Columns[1].Width = (float)(int)(194 / dpiScale);

			NamedStyle datestyle = new NamedStyle("colstyle");
			datestyle.BackColor = Color.FromArgb(241, 245, 214);
			// Locks the label column so only column 1 holds the inputs.
			datestyle.Locked = true;
			datestyle.HorizontalAlignment = CellHorizontalAlignment.Right;
			datestyle.VerticalAlignment = CellVerticalAlignment.Center;
			ssReport.Sheets[0].NamedStyles.Add(datestyle);
			ssReport.Sheets[0].Columns[0].StyleName= "colstyle";
			ssReport.Sheets[0].Columns[1].VerticalAlignment = CellVerticalAlignment.Center;

			// Spans the single header cell across both columns so the header label covers the
			// whole grid width.
			ssReport.Sheets[0].Models.ColumnHeaderSpan.Add(0,0,1,2);
			ssReport.Sheets[0].ColumnHeader.Cells[0,0].CellType = GreenGradientHeader;
        }

		/// <summary>
		/// Each OrderDate run in the result becomes one grid row holding the sums of subtotal,
		/// freight, tax and total. Only consecutive rows are merged, so a date that appears in two
		/// separate runs produces two grid rows.
		/// </summary>
		public void ReportSales(DateTime beginDate, DateTime endDate)
		{
			int r = 0;
			int rowCount = 0;
			int i = 0;

			Reports objReports = new Reports(Config.ConnectionString);

			System.Data.DataTable dt = objReports.SalesByDate(beginDate, endDate);

			if (dt.Rows.Count == 0)
			{
				MessageBox.Show("The Sales for the requested days were not found.", "Sales Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				return;
			}

			InitSalesSpread();

			i = 0;
			// Accumulator for the current date group. It starts from the first data row, which
			// exists because of the empty check above.
			object[,] aryProducts = new object[1,5];

			aryProducts[0,0] = dt.Rows[0]["OrderDate"];
			aryProducts[0,1] = dt.Rows[0]["OrderSubtotal"];
			aryProducts[0,2] = dt.Rows[0]["Freight"];
			aryProducts[0,3] = dt.Rows[0]["OrderTax"];
			aryProducts[0,4] = dt.Rows[0]["OrderTotal"];

			
			rowCount = dt.Rows.Count;
			// One row per source row plus a totals row is always enough, because there are never
			// more groups than source rows. For dates A, A, B, C: i ends at 2, the totals row is
			// 3, and row 4 stays blank.
			ssReport.Sheets[0].RowCount = rowCount + 1;

			for (r = 1; r <= rowCount - 1; r++)
			{
				if (aryProducts[0,0].Equals(dt.Rows[r]["OrderDate"]))
				{
					// The first row of a group keeps the raw database values. They are converted
					// to double only when a second row is added to the group.
					aryProducts[0,1] = Convert.ToDouble(aryProducts[0,1]) + Convert.ToDouble(dt.Rows[r]["OrderSubtotal"]);
					aryProducts[0,2] = Convert.ToDouble(aryProducts[0,2]) + Convert.ToDouble(dt.Rows[r]["Freight"]);
					aryProducts[0,3] = Convert.ToDouble(aryProducts[0,3]) + Convert.ToDouble(dt.Rows[r]["OrderTax"]);
					aryProducts[0,4] = Convert.ToDouble(aryProducts[0,4]) + Convert.ToDouble(dt.Rows[r]["OrderTotal"]);

				}
				else
				{
					WriteRowSales(i, aryProducts);
					aryProducts[0,0] = dt.Rows[r]["OrderDate"];
					aryProducts[0,1] = dt.Rows[r]["OrderSubtotal"];
					aryProducts[0,2] = dt.Rows[r]["Freight"];
					aryProducts[0,3] = dt.Rows[r]["OrderTax"];
					aryProducts[0,4] = dt.Rows[r]["OrderTotal"];
					i+=1;
				}
			}

			// Writes the last group, which the loop never flushes.
			WriteRowSales(i, aryProducts);

			//Add the totals
			ssReport.Sheets[0].Rows[i + 1].BackColor = Color.LightGray;

			// The formula uses 1-based A1 rows while i is 0-based. With i = 2 the data sits in
			// sheet rows 0 to 2, which is B1:B3, and the sum lands in row 3.
			ssReport.Sheets[0].Cells[i + 1, 1].Formula = "SUM(B1:B" + (i + 1) + ")";
			ssReport.Sheets[0].Cells[i + 1, 2].Formula = "SUM(C1:C" + (i + 1) + ")";
			ssReport.Sheets[0].Cells[i + 1, 3].Formula = "SUM(D1:D" + (i + 1) + ")";
			ssReport.Sheets[0].Cells[i + 1, 4].Formula = "SUM(E1:E" + (i + 1) + ")";

			ssReport.Visible = true;

		}

		/// <summary>
		/// Copies the five slots of a 1×5 object[,] into one grid row. Any other argument type
		/// fails the cast.
		/// </summary>
		public void WriteRowSales(int row, object aryProducts)
		{
			ssReport.Sheets[0].SetValue(row, 0, ((object[, ])aryProducts)[0,0]);
			ssReport.Sheets[0].SetValue(row, 1, ((object[, ])aryProducts)[0,1]);
			ssReport.Sheets[0].SetValue(row, 2, ((object[, ])aryProducts)[0,2]);
			ssReport.Sheets[0].SetValue(row, 3, ((object[, ])aryProducts)[0,3]);
			ssReport.Sheets[0].SetValue(row, 4, ((object[, ])aryProducts)[0,4]);

		}

		/// <summary>
		/// Shapes the sheet after a reset for the daily report: five read-only, sortable columns,
		/// with currency format in columns 1 to 4 and a date format in column 0.
		/// </summary>
		public void InitSalesSpread()
		{
			ssReport.HorizontalScrollBarPolicy = ScrollBarPolicy.AsNeeded;
			ssReport.VerticalScrollBarPolicy = ScrollBarPolicy.AsNeeded;

			FarPoint.Win.Spread.DefaultSkins.GetAt(11).Apply(ssReport.Sheets[0]);

			ssReport.Sheets[0].AlternatingRows[0].BackColor = Color.Wheat;

			ssReport.Sheets[0].ColumnCount = 5;

			ssReport.Sheets[0].OperationMode = OperationMode.ReadOnly;
			// Index -1 addresses every column at once.
			ssReport.Sheets[0].Columns[-1].AllowAutoSort = true;

			ssReport.Sheets[0].ColumnHeader.Rows[0].Height = 30;
			ssReport.Sheets[0].Columns[0].Label = "Order Date";
			ssReport.Sheets[0].Columns[1].Label = "Order Subtotal";
			ssReport.Sheets[0].Columns[2].Label = "Freight";
			ssReport.Sheets[0].Columns[3].Label = "Tax";
			ssReport.Sheets[0].Columns[4].Label = "Order Total";

			CurrencyCellType Order = new CurrencyCellType();
			Order.ShowSeparator = true;
			ssReport.Sheets[0].Columns[1].CellType = Order;
			ssReport.Sheets[0].Columns[2].CellType = Order;
			ssReport.Sheets[0].Columns[3].CellType = Order;
			ssReport.Sheets[0].Columns[4].CellType = Order;

			DateTimeCellType date = new DateTimeCellType();
			ssReport.Sheets[0].Columns[0].CellType = date;

			int x = 0;

			for (x = 0; x <= 3; x++)
			{
				ssReport.Sheets[0].Columns[x].Width = 100;
			}

			ssReport.Sheets[0].Columns[4].Width = 155;

		}

		/// <summary>
		/// Each ProductID run in the result becomes one grid row. Quantities are summed as Int32,
		/// while the description and unit price come from the first row of the run. As in
		/// ReportSales, only adjacent rows are merged.
		/// </summary>
		public void ReportProducts(DateTime beginDate, DateTime endDate)
		{
			int r = 0;
			int rowCount = 0;
			int i = 0;

			Reports objReports = new Reports(Config.ConnectionString);

			System.Data.DataTable dt = objReports.SalesByProduct(beginDate, endDate);

			rowCount = dt.Rows.Count;

			if (rowCount == 0)
			{
				MessageBox.Show("The products were not found for the requested dates. The report will not be displayed.", "Customer Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				return;
			}

			InitReportSpread();

			i = 0;
			object[,] aryProducts = new object[1,5];

			aryProducts[0,0] = dt.Rows[0]["ProductID"];
			aryProducts[0,1] = dt.Rows[0]["Description"];
			// The Qty/Unit column is filled with an empty string and hidden at the end.
			aryProducts[0,2] = "";
			aryProducts[0,3] = dt.Rows[0]["UnitPrice"];
			aryProducts[0,4] = dt.Rows[0]["Quantity"];


			for (r = 1; r <= rowCount - 1; r++)
			{
				if (aryProducts[0,0].Equals(dt.Rows[r]["ProductID"]))
				{
					aryProducts[0,4] = Convert.ToInt32(aryProducts[0,4]) + Convert.ToInt32(dt.Rows[r]["Quantity"]);
				}
				else
				{
					WriteRow(i, aryProducts);
					aryProducts[0,0] = dt.Rows[r]["ProductID"];
					aryProducts[0,1] = dt.Rows[r]["Description"];
					aryProducts[0,2] = "";
					aryProducts[0,3] = dt.Rows[r]["UnitPrice"];
					aryProducts[0,4] = dt.Rows[r]["Quantity"];
					i+=1;
				}
			}

			WriteRow(i, aryProducts);

			for (r = 0; r <= 4; r++)
			{
				ssReport.Sheets[0].Columns[r].Width = ssReport.Sheets[0].GetPreferredColumnWidth(r);
				// GetPreferredColumnWidth fits the content, and widths below 45 are raised to 45.
				if (ssReport.Sheets[0].Columns[r].Width < 45)
				{
					ssReport.Sheets[0].Columns[r].Width = 45;
				}
						
			}
			ssReport.Sheets[0].Columns[5].Width = 100;
			// Trims the 3000 rows made by InitReportSpread down to the groups plus one totals row.
			// With groups in rows 0 to i, the totals row is i + 1.
			ssReport.Sheets[0].RowCount = i + 2;

			ssReport.Sheets[0].Rows[i + 1].BackColor = Color.LightGray;

			// Totals for Qty Sold and Est. Total Sales. With i = 4 these are SUM(E1:E5) and
			// SUM(F1:F5).
			ssReport.Sheets[0].Cells[i + 1, 4].Formula = "SUM(E1:E" + (i + 1) + ")";
			ssReport.Sheets[0].Cells[i + 1, 5].Formula = "SUM(F1:F" + (i + 1) + ")";

			ssReport.Sheets[0].Columns[2].Visible = false;
			ssReport.Visible = true;
		}

		/// <summary>
		/// Same copy as WriteRowSales. Column 5 is not written because it is computed by the column
		/// formula.
		/// </summary>
		public void WriteRow(int row, object aryProducts)
		{
			ssReport.Sheets[0].SetValue(row, 0, ((object[, ])aryProducts)[0,0]);
			ssReport.Sheets[0].SetValue(row, 1, ((object[, ])aryProducts)[0,1]);
			ssReport.Sheets[0].SetValue(row, 2, ((object[, ])aryProducts)[0,2]);
			ssReport.Sheets[0].SetValue(row, 3, ((object[, ])aryProducts)[0,3]);
			ssReport.Sheets[0].SetValue(row, 4, ((object[, ])aryProducts)[0,4]);

		}

		public void InitReportSpread()
		{
			ssReport.HorizontalScrollBarPolicy = ScrollBarPolicy.AsNeeded;
			ssReport.VerticalScrollBarPolicy = ScrollBarPolicy.AsNeeded;

			FarPoint.Win.Spread.DefaultSkins.GetAt(11).Apply(ssReport.Sheets[0]);

			ssReport.Sheets[0].AlternatingRows[0].BackColor = Color.Wheat;
			// Reserves rows before the number of product groups is known. ReportProducts sets the
			// final count after writing.
			ssReport.Sheets[0].Rows.Count = 3000;
			ssReport.Sheets[0].ColumnCount = 6;

			ssReport.Sheets[0].OperationMode = OperationMode.ReadOnly;
			ssReport.Sheets[0].Columns[-1].AllowAutoSort = true;

			ssReport.Sheets[0].ColumnHeader.Rows[0].Height = 30;
			ssReport.Sheets[0].Columns[0].Label = "ID";
			ssReport.Sheets[0].Columns[1].Label = "Product Description";
			ssReport.Sheets[0].Columns[2].Label = "Qty/Unit";
			ssReport.Sheets[0].Columns[3].Label = "Unit Price";
			ssReport.Sheets[0].Columns[4].Label = "Qty Sold";
			ssReport.Sheets[0].Columns[5].Label = "Est. Total Sales";


			CurrencyCellType product = new CurrencyCellType();
			product.ShowSeparator = true;
			ssReport.Sheets[0].Columns[3].CellType = product;
			ssReport.Sheets[0].Columns[5].CellType = product;
			ssReport.Sheets[0].Columns[5].BackColor = Color.LightGray;
			// Est. Total Sales is computed as Unit Price × Qty Sold by the formula set on column
			// F.
			ssReport.Sheets[0].Columns[5].Formula = "D1*E1";
		}

		/// <summary>
		/// Replaces the grid contents with a user-chosen Excel file. If the dialog is cancelled,
		/// the grid stays hidden.
		/// </summary>
		public void ReportImport()
		{
			bool FileOpen = false;
			string openfile = "";

			ssReport.Visible = false;

			OpenFileDialog1.InitialDirectory = @"c:\";

			OpenFileDialog1.Filter = @"Excel files (*.xls)|*.xls|All files (*.*)|*.*";
			OpenFileDialog1.FilterIndex = 1;
			OpenFileDialog1.RestoreDirectory = true;

			if(OpenFileDialog1.ShowDialog() == DialogResult.OK)
			{
				openfile = OpenFileDialog1.FileName;
				// The grid is shown even when opening fails, alongside the error message.
				FileOpen = ssReport.OpenExcel(openfile);
				ssReport.Visible = true;
				if (!FileOpen)
				{
					MessageBox.Show("There was a problem trying to open this file. Please verify that it is a valid Excel file.", "File Open", MessageBoxButtons.OK, MessageBoxIcon.Error);
				}
			}
		}


		private void ssReport_ButtonClicked(object sender, EditorNotifyEventArgs e)
		{
			// Ends any open cell edit so that the values read below include the last entry.
			ssReport.StopCellEditing();

			int reportnum = -1;
			if (ssReport.Sheets[0].GetValue(0,1) != null)
			{
				// The combo stores an int index, so the cast succeeds once a report has been
				// picked.
				reportnum = (int)ssReport.Sheets[0].GetValue(0,1);
			}

			try
			{
					// A date cell that was never filled returns null, which the checks below turn
					// into 01/01/1980 for the begin and now for the end; this also applies to
					// Product Sales, whose date rows are hidden.
					begindate = ssReport.Sheets[0].GetValue(2,1) == null ? null : ssReport.Sheets[0].GetValue(2,1).ToString();
					enddate = ssReport.Sheets[0].GetValue(3,1) == null ? null : ssReport.Sheets[0].GetValue(3,1).ToString();

			}
			catch 
			{

				begindate = "01/01/1980";
				enddate = System.DateTime.Now.ToString();

			}

			if (begindate == null)
			{
				begindate = "01/01/1980";
			}

			if (enddate == null)
			{
				enddate = System.DateTime.Now.ToString();
			}

			if (ssReport.Sheets[0].Rows[2].Visible == true & (begindate == null | enddate == null))
			{
				MessageBox.Show("You did not select a report date.", "Select Date", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				return;
			}

			if (reportnum == -1)
			{
				MessageBox.Show("You did not select a report.", "Select Report", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				return;
			}


			ssReport.Visible = true;

			// Discards the selection grid. Each report's Init method then lays the sheet out
			// again, and a report that finds no rows leaves it empty.
			ssReport.Reset();

			ssReport.Width = 615;
			ssReport.Height = 309;
			lbText.Font = new Font(lbText.Font.Name, 12, FontStyle.Bold);


			if (reportnum == 0)
			{
				lbText.Text = "Report by Product Sales"; 
				// The date strings are parsed with Convert.ToDateTime under the current culture.
				ReportProducts(Convert.ToDateTime(begindate), Convert.ToDateTime(enddate));
				return;
			}


			if (reportnum == 1)
			{
				lbText.Text = "Report by Daily Sales"; 
				ReportSales(Convert.ToDateTime(begindate), Convert.ToDateTime(enddate));
				return;
			}

			if (reportnum == 2)
			{
				lbText.Text = "Report by Archive"; 
				ReportImport();
				return;
			}

			MessageBox.Show("You did not select a report.", "Select Report", MessageBoxButtons.OK, MessageBoxIcon.Warning);



		}


		/// <summary>
		/// Runs while the combo is edited and shows the date rows only for Daily Sales. The header
		/// text follows the choice.
		/// </summary>
		private void ssReport_ComboSelChange(object sender, EditorNotifyEventArgs e)
		{
			int reportnum = 0;
			reportnum = ((FarPoint.Win.FpCombo)e.EditingControl).SelectedIndex;

			if (reportnum == 0)
			{
				ssReport.Sheets[0].Rows[2,3].Visible = false;
				ssReport.Sheets[0].Columns[0].Label = "Select Report";
				return;
			}

			if (reportnum == 1)
			{
				ssReport.Sheets[0].Rows[2,3].Visible = true;
				ssReport.Sheets[0].Columns[0].Label = "Select Report and Dates";
				return;
			}

			if (reportnum == 2)
			{
				ssReport.Sheets[0].Rows[2,3].Visible = false;
				ssReport.Sheets[0].Columns[0].Label = "Open File";
				return;
			}

		}
	}


}
