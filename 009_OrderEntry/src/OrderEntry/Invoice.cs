/*
 * Shows one order as a printable invoice by opening a spreadsheet template from the program's
 * folder and writing that order's data into fixed cells of its first sheet. The order number comes
 * from the passed order-entry form; the parameterless constructor leaves it at the int default of
 * 0. On Load, GetInvoice fills the template from the order's DataTable, then PrintSpread sends it
 * to the printer before the grid is set read-only and zoomed for viewing. Both button handlers go
 * through PrintSpread, which only differs in choosing preview or print dialog.
 */
using System;
using System.IO;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using valmeNia;
using System.Data;  // for the import of the DataTable

namespace OrderEntry
{
	/// <summary>
	/// Summary description for invoice.
	/// </summary>
	public class invoice : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components;
		internal FarPoint.Win.Spread.FpSpread ssInvoice;
        internal FarPoint.Win.Spread.SheetView ssInvoice_Sheet1;
		private System.Windows.Forms.Button Button1;
		private System.Windows.Forms.Button Button2;
		/// <summary>
		/// Set only by the form-taking constructor; Load treats -1 as "not passed in".
		/// </summary>
		int ordernum;
		public invoice(OrderEntry.fpOrderEntry.fpOrderEntry objfrm)
		{
			// this entry is called passing in the form
			this.Load += new System.EventHandler(this.invoice_Load);
			// Required for Windows Form Designer support
			InitializeComponent();
			// the object passes has already been constructed, including data population,
			// so the only thing to pass is the ordernumber.
			ordernum = objfrm.OrderNumber;
			// Converts the point size to pixels at 96 DPI, e.g. 8.25 * 96 / 72 = 11 pixels, so
			// text size stays the same under Dpi autoscaling.
			Font = new Font(Font.FontFamily, Font.Size * 96/72, GraphicsUnit.Pixel);
		}
		public invoice()
		{
			this.Load += new System.EventHandler(this.invoice_Load);
			// Required for Windows Form Designer support
			InitializeComponent();
			Font = new Font(Font.FontFamily, Font.Size * 96/72, GraphicsUnit.Pixel);
		}
		/// <summary>
		/// Clean up any resources being used.
		/// </summary>

		protected override void Dispose( bool disposing )
		{
			// The container is disposed only on an explicit Dispose, not from the finalizer path.
			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Windows Form Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		[System.Diagnostics.DebuggerStepThrough]
		private void InitializeComponent()
		{
            this.ssInvoice = new FarPoint.Win.Spread.FpSpread();
            this.ssInvoice_Sheet1 = new FarPoint.Win.Spread.SheetView();
            this.Button1 = new System.Windows.Forms.Button();
            this.Button2 = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.ssInvoice)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssInvoice_Sheet1)).BeginInit();
            this.SuspendLayout();
            // 
            // ssInvoice
            // 
            this.ssInvoice.About = "BETA";
            this.ssInvoice.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ssInvoice.Location = new System.Drawing.Point(3, 0);
            this.ssInvoice.Name = "ssInvoice";
            this.ssInvoice.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.ssInvoice_Sheet1});
            this.ssInvoice.Size = new System.Drawing.Size(669, 424);
            this.ssInvoice.TabIndex = 0;
            this.ssInvoice.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.Normal;
            // 
            // ssInvoice_Sheet1
            // 
            this.ssInvoice_Sheet1.Reset();
            this.ssInvoice_Sheet1.SheetName = "Sheet1";
            // 
            // Button1
            // 
            this.Button1.Location = new System.Drawing.Point(3, 3);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(100, 23);
            this.Button1.TabIndex = 1;
            this.Button1.Text = "Print Preview";
            this.Button1.Click += new System.EventHandler(this.Button1_Click);
            // 
            // Button2
            // 
            this.Button2.Location = new System.Drawing.Point(109, 3);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(100, 23);
            this.Button2.TabIndex = 2;
            this.Button2.Text = "Print";
            this.Button2.Click += new System.EventHandler(this.Button2_Click);
            // 
            // invoice
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.BackColor = System.Drawing.Color.White;
            this.ClientSize = new System.Drawing.Size(672, 422);
            this.Controls.Add(this.ssInvoice);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.Button2);
            this.Padding = new System.Windows.Forms.Padding(0, 29, 0, 0);
            this.Name = "invoice";
            this.Text = "Print Invoice";
            ((System.ComponentModel.ISupportInitialize)(this.ssInvoice)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssInvoice_Sheet1)).EndInit();
            this.ResumeLayout(false);

		}
		#endregion

		private void invoice_Load(object sender, System.EventArgs e)
		{
			new InvoiceDetails(ordernum);

			// Returning here skips loading, printing and the read-only setup, leaving an empty
			// form.
			if (ordernum == -1) 
			{
				MessageBox.Show("The invoice number was not passed in.", "Invoice Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				return;
			}

			// Filling must come before PrintSpread, or the printout would hold only the bare
			// template.
			GetInvoice(ordernum);


			// Passing false shows the print dialog rather than a preview.
			PrintSpread(false);
			ssInvoice.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always;
			ssInvoice.Sheets[0].ZoomFactor = (float) 0.8;
			ssInvoice.Sheets[0].OperationMode = FarPoint.Win.Spread.OperationMode.ReadOnly;
			ssInvoice.Sheets[0].ColumnHeader.Visible = false;
			ssInvoice.Sheets[0].RowHeader.Visible = false;

			this.Text = "Print Invoice #" + ordernum;

		}
		/// <summary>
		/// Every row of the order's DataTable is one item line; header, address and total fields
		/// are read from the first row only.
		/// </summary>
		public void GetInvoice(int OrderNumber)
		{

			bool bOpen = false;
			string sCurrentDir;
			try
			{
				// The template is found beside the executable, not in the current working
				// directory.
				sCurrentDir = System.IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath);
				// this next line opens the template.
				bOpen = ssInvoice.Open(System.IO.Path.Combine(sCurrentDir, "ssinvoice.xml"));
			}
			catch (Exception ex)
			{
				MessageBox.Show("There was a problem opening the invoice template:\r\r" + ex.Message, "Open Error", MessageBoxButtons.OK, MessageBoxIcon.Error);
				return;
			}
			// Open can fail without throwing, so a false result is reported the same way as an
			// exception.
			if (bOpen == false) 
			{
				MessageBox.Show("There was a problem opening the invoice template", "Open Error", MessageBoxButtons.OK, MessageBoxIcon.Error);
				return;
			}

			// ---- start header ----
			Orders objOrders = new Orders(Config.ConnectionString);
			DataTable dt = objOrders.GetOrder(OrderNumber);
			// One instance of each cell type is reused for every formatted cell below.
			CurrencyCellType mycurrency = new CurrencyCellType();
			NumberCellType mynumber = new NumberCellType();
			// the quantity is shown without decimal places.
			mynumber.DecimalPlaces = 0;

			PercentCellType percent = new PercentCellType();

			int row = 0;

			// since none of these are part of counting down the DataTable,
			// they're handled outside the "for" loop, which handles the
			// item details.
			ssInvoice.Sheets[0].SetValue(0, 6, dt.Rows[row]["Orderid"]);
			// A midnight time is not shown; other times stay.
			DateTime orderdate = Convert.ToDateTime(dt.Rows[row]["OrderDate"]);
			ssInvoice.Sheets[0].SetValue(1, 6, orderdate.TimeOfDay == TimeSpan.Zero ? orderdate.ToShortDateString() : orderdate.ToString());
			ssInvoice.Sheets[0].SetValue(2, 6, dt.Rows[row]["CustomerID"]);
			ssInvoice.Sheets[0].SetValue(7, 3, dt.Rows[row]["PaymentNumber"]);

			ssInvoice.Sheets[0].SetValue(11, 0, dt.Rows[row]["BillCompany"]);
			ssInvoice.Sheets[0].SetValue(12, 0, dt.Rows[row]["BillName"]);
			ssInvoice.Sheets[0].SetValue(13, 0, dt.Rows[row]["BillAddress"]);
			ssInvoice.Sheets[0].SetValue(14, 0, dt.Rows[row]["BillAddress2"]);
			// Parts are joined as "City, Region  Postal"; an empty region still leaves the comma,
			// e.g. "Paris,   75001".
			ssInvoice.Sheets[0].SetValue(15, 0, dt.Rows[row]["BillCity"] +  ", " + dt.Rows[row]["BillRegion"] + "  " + dt.Rows[row]["BillPostalCode"]);
			ssInvoice.Sheets[0].SetValue(16, 0, dt.Rows[row]["BillCountry"]);

			ssInvoice.Sheets[0].SetValue(11, 3, dt.Rows[row]["ShipCompany"]);
			ssInvoice.Sheets[0].SetValue(12, 3, dt.Rows[row]["ShipName"]);
			ssInvoice.Sheets[0].SetValue(13, 3, dt.Rows[row]["ShipAddress"]);
			ssInvoice.Sheets[0].SetValue(14, 3, dt.Rows[row]["ShipAddress2"]);
			ssInvoice.Sheets[0].SetValue(15, 3, dt.Rows[row]["ShipCity"] +  ", " + dt.Rows[row]["ShipRegion"] + "  " + dt.Rows[row]["ShipPostalCode"]);
			ssInvoice.Sheets[0].SetValue(16, 3, dt.Rows[row]["ShipCountry"]);
			ssInvoice.Sheets[0].SetValue(18, 3, dt.Rows[row]["ShipPhone"]);

			// ---- bottom part ----
			ssInvoice.Sheets[0].SetValue(52, 1, dt.Rows[row]["ShipMethod"]);
			ssInvoice.Sheets[0].SetValue(53, 1, dt.Rows[row]["SalesPerson"]);
			ssInvoice.Sheets[0].SetValue(54, 1, dt.Rows[row]["PaymentMethod"]);
			// PaymentNumber is written twice, here and in the header cell at row 7.
			ssInvoice.Sheets[0].SetValue(55, 1, dt.Rows[row]["PaymentNumber"]);

			// Totals occupy rows 50 to 55 of column 6, each given the currency cell type after its
			// value is set.
			ssInvoice.Sheets[0].SetValue(50, 6, dt.Rows[row]["OrderSubtotal"]);
			ssInvoice.Sheets[0].Cells[50,6].CellType = mycurrency;
			ssInvoice.Sheets[0].SetValue(51, 6, dt.Rows[row]["OrderTax"]);
			ssInvoice.Sheets[0].Cells[51,6].CellType = mycurrency;
			ssInvoice.Sheets[0].SetValue(52, 6, dt.Rows[row]["Freight"]);
			ssInvoice.Sheets[0].Cells[52,6].CellType = mycurrency;
			ssInvoice.Sheets[0].SetValue(53, 6, dt.Rows[row]["OrderTotal"]);
			ssInvoice.Sheets[0].Cells[53,6].CellType = mycurrency;
			ssInvoice.Sheets[0].SetValue(54, 6, dt.Rows[row]["AmtPaid"]);
			ssInvoice.Sheets[0].Cells[54,6].CellType = mycurrency;
			ssInvoice.Sheets[0].SetValue(55, 6, dt.Rows[row]["BalanceDue"]);
			ssInvoice.Sheets[0].Cells[55,6].CellType = mycurrency;

			// --- close header ---

			// --- start item details ---
			int counter = 0;
			// Item lines start at sheet row 21 and advance one per DataTable row, so 29 items fill
			// rows 21 to 49 and a 30th would land on the subtotal row 50.
			row = 21;

			for (counter=0; counter<=dt.Rows.Count-1; counter++)
			{
				ssInvoice.Sheets[0].SetValue(row, 0, dt.Rows[counter]["Quantity"]);		
				ssInvoice.Sheets[0].Cells[row,0].CellType = mynumber;
				ssInvoice.Sheets[0].Cells[row, 0].HorizontalAlignment = CellHorizontalAlignment.Right;
				ssInvoice.Sheets[0].SetValue(row, 1, dt.Rows[counter]["ProductID"]);
				ssInvoice.Sheets[0].SetValue(row, 2, dt.Rows[counter]["Description"]);
				// The percent cell type displays the stored fraction, so 0.05 reads as 5%.
				ssInvoice.Sheets[0].SetValue(row, 3, dt.Rows[counter]["Discount"]);
				ssInvoice.Sheets[0].Cells[row,3].CellType = percent;
				ssInvoice.Sheets[0].SetValue(row, 4, dt.Rows[counter]["UnitPrice"]);
				ssInvoice.Sheets[0].Cells[row,4].CellType = mycurrency;
				ssInvoice.Sheets[0].SetValue(row, 6, dt.Rows[counter]["LineTotal"]);
				ssInvoice.Sheets[0].Cells[row,6].CellType = mycurrency;
				row++;
			}
			
		}		
	
		private void Button1_Click(object sender, System.EventArgs e)
		{
			PrintSpread(true);
		}

		/// <summary>
		/// Print settings are rebuilt on every call and replace the sheet's PrintInfo, so earlier
		/// settings never carry over.
		/// </summary>
		public void PrintSpread(bool showpreview)
		{
			FarPoint.Win.Spread.PrintInfo printinfo = new PrintInfo();

			printinfo.ShowColumnHeader = PrintHeader.Default;
			printinfo.ShowRowHeader = PrintHeader.Default;
			printinfo.ShowBorder = false;
			// Preview and print dialog are mutually exclusive: true gives only a preview, false
			// gives only the dialog.
			printinfo.ShowPrintDialog = !showpreview;	// if you're not showing the preview, show the print dialog
			printinfo.Preview = showpreview;			// if showpreview is true, then Preview will be true else false.

			ssInvoice.Sheets[0].PrintInfo = printinfo;
			// Only the first sheet, the one filled by GetInvoice, is printed.
			ssInvoice.PrintSheet(0);

		}

		private void Button2_Click(object sender, System.EventArgs e)
		{
			PrintSpread(false);
		}


	}

	/// <summary>
	/// Holds a single order number, 0 when built without one.
	/// </summary>
	public class InvoiceDetails
	{
		
		private int m_ordernum;
		public InvoiceDetails()
		{
			m_ordernum = 0;
		}
		public InvoiceDetails(int OrderNumber)
		{
			m_ordernum = OrderNumber;
		}
		public int OrderNum
		{
			get { return m_ordernum; } 
			set { m_ordernum = value; }
		}
	}
}
