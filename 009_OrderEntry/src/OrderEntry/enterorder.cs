/*
 * Presents one order across five spreadsheet controls (bill-to, ship-to, product lines,
 * shipping/salesperson/payment choices and totals) and saves it through the Orders class. Load
 * runs InitSpreadsandValues, which lays out every sheet and then, depending on the action read
 * from the parent form, fills a new order from the tab-separated customer details, or loads a
 * stored order to view read-only or to edit. While editing, events chain together: a product pick
 * fills description and price, sheet formulas produce line totals and the subtotal, the quantity
 * sum drives freight, and the payment method sets Amount Paid so Balance Due follows. Saving
 * validates the required choices, writes the order header, then writes the line items, after which
 * the parent closes its child forms and an invoice dialog opens. The loadingform flag stops the
 * totals change handler from reacting while the form is first filled.
 */
using System;
using System.Drawing;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Windows.Forms;
using valmeNia;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win;

namespace OrderEntry
{
	/// <summary>
	/// Order form driven by a parent fpOrderEntry form, which supplies the action, customer,
	/// colours and order number and receives the saved order number.
	/// </summary>
	public class enterorder : System.Windows.Forms.Form
	{
		/// <summary>
		/// Order being shown or edited, exposed through OrderNumber; it starts at -1, and
		/// DisplayOrder only rejects the value 0.
		/// </summary>
		private int m_ordernum = -1;
		/// <summary>
		/// Product list loaded by EnterProductSpread with ProductID set as primary key;
		/// ssProducts_ComboSelChange looks up the picked item here with Rows.Find, so it stays null
		/// until EnterProductSpread has run.
		/// </summary>
		private System.Data.DataTable prodtable;
		/// <summary>
		/// A single header cell type shared by the product column headers and the Bill To and Ship
		/// To headers.
		/// </summary>
		private GreenGradientHeader GreenGradientHeader = new GreenGradientHeader();
		private string m_custid;
		private const int defrowheight = 16;
		private Hashtable salespeople; 
		private Hashtable shipmethods; 
		/// <summary>
		/// Tab-separated customer record behind CustomerDetails; GetCustDetails splits it to fill
		/// both address sheets.
		/// </summary>
		private string m_custdet;
		private int m_display;
		internal FarPoint.Win.Spread.FpSpread ssTotal;
		private FarPoint.Win.Spread.SheetView ssTotal_Sheet1;
        /// <summary>
        /// True only while enterorder_Load fills the sheets, so ssTotal_Sheet1_CellChanged skips
        /// recalculating Amount Paid during that fill.
        /// </summary>
        private bool loadingform = false;
        /// <summary>
        /// Chooses the mode in InitSpreadsandValues and btnSavePrint_Click: EnterOrder inserts,
        /// EditOrder updates, FindOrder only displays and prints.
        /// </summary>
        private fpOrderEntry.fpOrderEntry.enumSearchType orderaction;
        /// <summary>
        /// Customer key passed to AddOrder; taken from the parent form, then replaced by the first
        /// field of CustomerDetails when GetCustDetails runs.
        /// </summary>
        private int custid;
        /// <summary>
        /// Parent form supplying colours, order number and the CloseOpenChildrenForms call used
        /// after saving or cancelling.
        /// </summary>
        private fpOrderEntry.fpOrderEntry objFrm;
		/// <summary>
		/// Copies the mode, customer and back colour from the parent before Load runs, since
		/// InitSpreadsandValues reads them and the parent's header colours.
		/// </summary>
		public enterorder(fpOrderEntry.fpOrderEntry objfrm)
		{
			InitializeComponent();
			this.objFrm = objfrm;
			this.orderaction = objfrm.OrderAction;
			this.custid = objfrm.CustomerID;
			this.BackColor = objfrm.fmrBackColor;
            // Converts the point size to pixels at 96 pixels per 72 points, so a default 8.25 pt
            // font becomes an 11 pixel font.
            this.Font = new Font(Font.FontFamily, Font.Size * 96f / 72f, GraphicsUnit.Pixel);
		}
        /// <summary>
        /// Builds the controls only; objFrm, orderaction and custid keep their defaults.
        /// </summary>
        public enterorder()
		{
			InitializeComponent();
            this.Font = new Font(Font.FontFamily, Font.Size * 96f / 72f, GraphicsUnit.Pixel);
		}
		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}
		#region Windows Form Designer generated code
		internal FarPoint.Win.Spread.FpSpread ssBillTo;
		internal FarPoint.Win.Spread.SheetView ssBillTo_Sheet1;
		internal FarPoint.Win.Spread.FpSpread ssShipTo;
		internal FarPoint.Win.Spread.SheetView ssShipTo_Sheet1;
		private FarPoint.Win.Spread.FpSpread ssProducts;
		private FarPoint.Win.Spread.SheetView ssProducts_Sheet1;
		private FarPoint.Win.Spread.FpSpread ssPayment;
		internal FarPoint.Win.Spread.SheetView ssPayment_Sheet1;
        private System.Windows.Forms.Button btnSavePrint;
        private System.Windows.Forms.Button btnCancel;
        protected System.Windows.Forms.TableLayoutPanel tableLayoutPanel1;
        protected System.Windows.Forms.TableLayoutPanel tableLayoutPanel2;
        protected System.Windows.Forms.TableLayoutPanel tableLayoutPanel3;
        protected System.Windows.Forms.TableLayoutPanel tableLayoutPanel4;

		private IContainer components;
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(enterorder));
			this.ssBillTo = new FarPoint.Win.Spread.FpSpread();
			this.ssBillTo_Sheet1 = new FarPoint.Win.Spread.SheetView();
			this.ssShipTo = new FarPoint.Win.Spread.FpSpread();
			this.ssShipTo_Sheet1 = new FarPoint.Win.Spread.SheetView();
			this.ssProducts = new FarPoint.Win.Spread.FpSpread();
			this.ssProducts_Sheet1 = new FarPoint.Win.Spread.SheetView();
			this.ssPayment = new FarPoint.Win.Spread.FpSpread();
			this.ssPayment_Sheet1 = new FarPoint.Win.Spread.SheetView();
			this.ssTotal_Sheet1 = new FarPoint.Win.Spread.SheetView();
			this.ssTotal = new FarPoint.Win.Spread.FpSpread();
            this.btnSavePrint = new System.Windows.Forms.Button();
            this.btnCancel = new System.Windows.Forms.Button();
            this.tableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            this.tableLayoutPanel2 = new System.Windows.Forms.TableLayoutPanel();
            this.tableLayoutPanel3 = new System.Windows.Forms.TableLayoutPanel();
            this.tableLayoutPanel4 = new System.Windows.Forms.TableLayoutPanel();
            ((System.ComponentModel.ISupportInitialize)(this.ssBillTo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssBillTo_Sheet1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssShipTo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssShipTo_Sheet1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssProducts)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssProducts_Sheet1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssPayment)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssPayment_Sheet1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssTotal_Sheet1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssTotal)).BeginInit();
            this.tableLayoutPanel1.SuspendLayout();
            this.tableLayoutPanel2.SuspendLayout();
            this.tableLayoutPanel3.SuspendLayout();
            this.tableLayoutPanel4.SuspendLayout();
            this.SuspendLayout();
            // 
            // ssBillTo
            // 
            this.ssBillTo.About = "BETA";
            this.ssBillTo.Location = new System.Drawing.Point(32, 16);
            this.ssBillTo.Name = "ssBillTo";
            this.ssBillTo.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.ssBillTo_Sheet1});
            this.ssBillTo.Size = new System.Drawing.Size(222, 140);
            this.ssBillTo.TabIndex = 0;
            this.ssBillTo.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.Normal;
            this.ssBillTo.Dock = System.Windows.Forms.DockStyle.Fill;
            // 
            // ssBillTo_Sheet1
            // 
            this.ssBillTo_Sheet1.Reset();
            this.ssBillTo_Sheet1.SheetName = "Sheet1";
            // 
            // ssShipTo
            // 
            this.ssShipTo.About = "BETA";
            this.ssShipTo.Location = new System.Drawing.Point(354, 18);
            this.ssShipTo.Name = "ssShipTo";
            this.ssShipTo.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.ssShipTo_Sheet1});
            this.ssShipTo.Size = new System.Drawing.Size(222, 140);
            this.ssShipTo.TabIndex = 1;
            this.ssShipTo.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.Normal;
            this.ssShipTo.Dock = System.Windows.Forms.DockStyle.Fill;
            // 
            // ssShipTo_Sheet1
            // 
            this.ssShipTo_Sheet1.Reset();
            this.ssShipTo_Sheet1.SheetName = "Sheet1";
            // 
            // ssProducts
            // 
            this.ssProducts.About = "BETA";
            this.ssProducts.Location = new System.Drawing.Point(0, 0);
            this.ssProducts.Name = "ssProducts";
            this.ssProducts.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.ssProducts_Sheet1});
            this.ssProducts.Size = new System.Drawing.Size(594, 120);
            this.ssProducts.TabIndex = 2;
            this.ssProducts.ComboSelChange += new FarPoint.Win.Spread.EditorNotifyEventHandler(this.ssProducts_ComboSelChange);
            this.ssProducts.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.Normal;
            this.ssProducts.Dock = System.Windows.Forms.DockStyle.Fill;
            // 
            // ssProducts_Sheet1
            // 
            this.ssProducts_Sheet1.Reset();
            this.ssProducts_Sheet1.SheetName = "Sheet1";
            this.ssProducts_Sheet1.CellChanged += new FarPoint.Win.Spread.SheetViewEventHandler(this.ssProducts_Sheet1_CellChanged);
            // 
            // ssPayment
            // 
            this.ssPayment.About = "BETA";
            this.ssPayment.Location = new System.Drawing.Point(0, 0);
            this.ssPayment.Name = "ssPayment";
            this.ssPayment.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.ssPayment_Sheet1});
            this.ssPayment.Size = new System.Drawing.Size(252, 140);
            this.ssPayment.TabIndex = 3;
            this.ssPayment.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.Normal;
            this.ssPayment.ComboSelChange += new FarPoint.Win.Spread.EditorNotifyEventHandler(this.ssPayment_ComboSelChange);
            this.ssPayment.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right)));
            this.ssPayment.Dock = System.Windows.Forms.DockStyle.Fill;
            // 
            // ssPayment_Sheet1
            // 
            this.ssPayment_Sheet1.Reset();
            this.ssPayment_Sheet1.SheetName = "Sheet1";
            // 
            // ssTotal_Sheet1
            // 
            this.ssTotal_Sheet1.Reset();
            this.ssTotal_Sheet1.SheetName = "Sheet1";
            this.ssTotal_Sheet1.CellChanged += new FarPoint.Win.Spread.SheetViewEventHandler(this.ssTotal_Sheet1_CellChanged);
            // 
            // ssTotal
            // 
            this.ssTotal.About = "BETA";
            this.ssTotal.Location = new System.Drawing.Point(0, 0);
            this.ssTotal.Name = "ssTotal";
            this.ssTotal.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.ssTotal_Sheet1});
            this.ssTotal.Size = new System.Drawing.Size(219, 111);
            this.ssTotal.TabIndex = 4;
            this.ssTotal.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.Normal;
            this.ssTotal.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right)));
            this.ssTotal.Dock = System.Windows.Forms.DockStyle.Fill;
            // 
            // btnSavePrint
            // 
            this.btnSavePrint.BackColor = System.Drawing.SystemColors.Control;
            this.btnSavePrint.BackgroundImage = ((System.Drawing.Image)(resources.GetObject("btnSavePrint.BackgroundImage")));
            this.btnSavePrint.Location = new System.Drawing.Point(498, 400);
            this.btnSavePrint.Name = "btnSavePrint";
            this.btnSavePrint.Size = new System.Drawing.Size(105, 30);
            this.btnSavePrint.TabIndex = 5;
            this.btnSavePrint.Text = "Save Order";
            this.btnSavePrint.Click += new System.EventHandler(this.btnSavePrint_Click);
            // 
            // btnCancel
            // 
            this.btnCancel.BackColor = System.Drawing.SystemColors.Control;
            this.btnCancel.BackgroundImage = ((System.Drawing.Image)(resources.GetObject("btnCancel.BackgroundImage")));
            this.btnCancel.Location = new System.Drawing.Point(21, 400);
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.Size = new System.Drawing.Size(105, 30);
            this.btnCancel.TabIndex = 6;
            this.btnCancel.Text = "Cancel";
            this.btnCancel.Click += new System.EventHandler(this.btnCancel_Click);
            // 
            // tableLayoutPanel1
            // 
            this.tableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top;
            this.tableLayoutPanel1.ColumnCount = 2;
            this.tableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.tableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.tableLayoutPanel1.Controls.Add(this.ssBillTo, 0, 0);
            this.tableLayoutPanel1.Controls.Add(this.ssShipTo, 1, 0);
            this.tableLayoutPanel1.Location = new System.Drawing.Point(10, 10);
            this.tableLayoutPanel1.Name = "tableLayoutPanel1";
            this.tableLayoutPanel1.RowCount = 1;
            this.tableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel1.Size = new System.Drawing.Size(620, 150);
            this.tableLayoutPanel1.TabIndex = 0;
            // 
            // tableLayoutPanel2
            // 
            this.tableLayoutPanel2.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            this.tableLayoutPanel2.ColumnCount = 1;
            this.tableLayoutPanel2.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel2.Controls.Add(this.ssProducts, 0, 0);
            this.tableLayoutPanel2.Location = new System.Drawing.Point(0, 160);
            this.tableLayoutPanel2.Name = "tableLayoutPanel2";
            this.tableLayoutPanel2.RowCount = 1;
            this.tableLayoutPanel2.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel2.Size = new System.Drawing.Size(620, 140);
            this.tableLayoutPanel2.TabIndex = 0;
            // 
            // tableLayoutPanel3
            // 
            this.tableLayoutPanel3.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            this.tableLayoutPanel3.ColumnCount = 2;
            this.tableLayoutPanel3.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.tableLayoutPanel3.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.tableLayoutPanel3.Controls.Add(this.ssPayment, 0, 0);
            this.tableLayoutPanel3.Controls.Add(this.ssTotal, 1, 0);
            this.tableLayoutPanel3.Location = new System.Drawing.Point(0, 315);
            this.tableLayoutPanel3.Name = "tableLayoutPanel3";
            this.tableLayoutPanel3.RowCount = 1;
            this.tableLayoutPanel3.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel3.Size = new System.Drawing.Size(620, 105);
            this.tableLayoutPanel3.TabIndex = 0;
            // 
            // tableLayoutPanel4
            // 
            this.tableLayoutPanel4.ColumnCount = 2;
            this.tableLayoutPanel4.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.tableLayoutPanel4.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.tableLayoutPanel4.Controls.Add(this.btnCancel, 0, 0);
            this.tableLayoutPanel4.Controls.Add(this.btnSavePrint, 1, 0);
            this.tableLayoutPanel4.Location = new System.Drawing.Point(10, 425);
            this.tableLayoutPanel4.Name = "tableLayoutPanel3";
            this.tableLayoutPanel4.RowCount = 1;
            this.tableLayoutPanel4.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F));
            this.tableLayoutPanel4.Size = new System.Drawing.Size(620, 30);
            this.tableLayoutPanel4.TabIndex = 0;
            // 
            // enterorder
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.BackColor = System.Drawing.Color.White;
            this.ClientSize = new System.Drawing.Size(622, 429);
            this.Controls.Add(this.tableLayoutPanel1);
            this.Controls.Add(this.tableLayoutPanel2);
            this.Controls.Add(this.tableLayoutPanel3);
            this.Controls.Add(this.tableLayoutPanel4);
            this.Name = "enterorder";
            this.Text = "Enter Order";
            this.Load += new System.EventHandler(this.enterorder_Load);
            ((System.ComponentModel.ISupportInitialize)(this.ssBillTo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssBillTo_Sheet1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssShipTo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssShipTo_Sheet1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssProducts)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssProducts_Sheet1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssPayment)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssPayment_Sheet1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssTotal_Sheet1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssTotal)).EndInit();
            this.tableLayoutPanel4.ResumeLayout(false);
            this.tableLayoutPanel4.PerformLayout();
            this.tableLayoutPanel3.ResumeLayout(false);
            this.tableLayoutPanel3.PerformLayout();
            this.tableLayoutPanel2.ResumeLayout(false);
            this.tableLayoutPanel2.PerformLayout();
            this.tableLayoutPanel1.ResumeLayout(false);
            this.tableLayoutPanel1.PerformLayout();
            this.ResumeLayout(false);

		}
		#endregion

		#region Form Startup Events
		/// <summary>
		/// The flag is raised around the whole setup so that values written into the totals sheet
		/// do not trigger GetPayment part-way through.
		/// </summary>
		private void enterorder_Load(object sender, System.EventArgs e)
		{
			loadingform = true;
			InitSpreadsandValues();
			loadingform = false;
		}

		/// <summary>
		/// Setup order matters: every sheet gets its rows, columns and cell types first, then the
		/// mode-specific combos and formulas, and only then are stored values written, so values
		/// land in cells that already have their final types.
		/// </summary>
		public void InitSpreadsandValues()
		{
			// Method Private
			// Initilaze the fpSpread components of the form.
			// Including the spreadsheets, data structures and default values

			BaseInitBillShipSpread(ssBillTo, "Bill To");
			// Both address sheets share one layout, so DisplayOrder and AddCustData can write the
			// same row and column positions into either.
			BaseInitBillShipSpread(ssShipTo, "Ship To");
			// BaseInitProductSpread must run before BaseInitTotalsSpread, which copies the width
			// of the product Item Total column for its amount column.
			BaseInitProductSpread();
			BaseInitPaymentSpread();
			BaseInitTotalsSpread();

			//initialize spread values
			objFrm.OrderNumber = OrderNumber;

			// New order: combos and formulas are set up, then both address sheets are filled from
			// the customer record; the sheets stay editable.
			if (orderaction == OrderEntry.fpOrderEntry.fpOrderEntry.enumSearchType.EnterOrder) 
			{ 
				this.Text = "Enter Order";
				btnSavePrint.Text = "Save and Print Order";

				EnterProductSpread();
				EnterPaymentSpread();
				EnterTotalsSpread();
				GetCustDetails();
			} 
			else if (orderaction == OrderEntry.fpOrderEntry.fpOrderEntry.enumSearchType.FindOrder)
			{
				// Viewing only: the stored order is loaded and every sheet is set read-only, and
				// the button prints without saving.
				this.Text = "Order #" + OrderNumber;
				btnSavePrint.Text = "Print Order";
				DisplayOrder();
				LockSpreads(true);
			} 
			else if (orderaction == OrderEntry.fpOrderEntry.fpOrderEntry.enumSearchType.EditOrder)
			{
				// Editing: combos and formulas are prepared first so the loaded values sit in
				// typed cells, then the sheets are left editable.
				this.Text = "Edit Order #" + OrderNumber;
				btnSavePrint.Text = "Save and Print Order";
				EnterProductSpread();
				EnterPaymentSpread();
				EnterTotalsSpread();
				DisplayOrder();
				LockSpreads(false);
			}
		}

		/// <summary>
		/// Lays out the totals sheet: six rows (subtotal, tax, freight, total, amount paid, balance
		/// due) by three columns (label, tax rate, amount).
		/// </summary>
		public void BaseInitTotalsSpread()
		{
            // Method Private
			// Initilize the Totals Spreadsheet

			//supress the scrollbar from appearing for the Totals Spread
			ssTotal.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			ssTotal.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			
			//remove the border
			ssTotal.BorderStyle = BorderStyle.None;

            // Make Enter move to the next column
            FarPoint.Win.Spread.InputMap im = null;
            im = this.ssTotal.GetRootWorkbook().GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal);
            // Removes the Return keystroke from the parent input map and maps Return to move to
            // the next column, wrapping at the row end, so Enter steps across cells.
            im.Parent.Remove(new FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None));
            im.Put(new FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextColumnWrap);
			
			//Set the Spreadsheet defaults
			ssTotal.Sheets[0].RowCount = 6;
			// All three columns are locked below and only the tax rate and freight cells are
			// reopened; the amount column copies the product Item Total width, which is 75 after
			// BaseInitProductSpread.
			ssTotal.Sheets[0].ColumnCount = 3;
			ssTotal.Sheets[0].ColumnHeader.Visible = false;
			ssTotal.Sheets[0].RowHeader.Visible = false;
			ssTotal.Sheets[0].GrayAreaBackColor = this.BackColor;
			ssTotal.Sheets[0].Columns[0, 2].Locked = true;

			//Column 1 will be for the Labels
			ssTotal.Sheets[0].Columns[0].Width = 81;
			ssTotal.Sheets[0].Columns[0].BackColor = objFrm.ssHeaderBackColor;
			ssTotal.Sheets[0].Columns[0].ForeColor = objFrm.ssHeaderForeColor;
			ssTotal.Sheets[0].Columns[0].HorizontalAlignment = CellHorizontalAlignment.Right;
			
			//Column 3 will be for the amounts
			ssTotal.Sheets[0].Columns[2].Width = ssProducts.Sheets[0].Columns[5].Width;
			
			//Column 2 holds the tax rate
			ssTotal.Sheets[0].Columns[1].Width = 40;
			ssTotal.Sheets[0].Columns[0].Font = new Font("Arial", 8, FontStyle.Bold);
			ssTotal.Sheets[0].Rows.Default.Height = defrowheight;

			// Labels
			ssTotal.Sheets[0].SetValue(0, 0, "Subtotal:");
			ssTotal.Sheets[0].SetValue(1, 0, "Sales Tax:");
			ssTotal.Sheets[0].SetValue(2, 0, "Freight:");
			ssTotal.Sheets[0].SetValue(3, 0, "Total:");
			ssTotal.Sheets[0].SetValue(4, 0, "Amount Paid:");
			ssTotal.Sheets[0].SetValue(5, 0, "Balance Due:");
			
			//Spanning
			ssTotal.Sheets[0].Models.Span.Add(0, 0, 1, 2);
			// Every label except Sales Tax spans columns 0 and 1; the tax row leaves column 1 free
			// for the editable rate.
			ssTotal.Sheets[0].Models.Span.Add(2, 0, 1, 2);
			ssTotal.Sheets[0].Models.Span.Add(3, 0, 1, 2);
			ssTotal.Sheets[0].Models.Span.Add(4, 0, 1, 2);
			ssTotal.Sheets[0].Models.Span.Add(5, 0, 1, 2);
			
			//Unlocking
			ssTotal.Sheets[0].Cells[1, 1].Locked = false;
			// The tax rate (row 1, column 1) and freight (row 2, column 2) are the only editable
			// cells, and ssTotal_Sheet1_CellChanged reacts to exactly these two.
			ssTotal.Sheets[0].Cells[2, 2].Locked = false;
			
			//Cell formatting
			PercentCellType percent = new PercentCellType();
			// The rate shows one decimal place, so a stored 0.085 displays as 8.5%.
			percent.DecimalPlaces = 1;
			ssTotal.Sheets[0].Cells[1, 1].CellType = percent;

			// The currency type applies to the whole amount column, so computed formula results
			// and typed freight share one format, with negatives in red.
			CurrencyCellType currency = new CurrencyCellType();
			currency.NegativeRed = true;
			currency.ShowSeparator = true;
			ssTotal.Sheets[0].Columns[2].CellType = currency;
		}
		/// <summary>
		/// Lays out the payment sheet: a locked label column and an editable value column whose
		/// cells later get combo or mask types.
		/// </summary>
		public void BaseInitPaymentSpread()
		{
            // Method Private
			// Initilize the Payment Spreadsheet

			//supress the scrollbar from appearing for the Payment Spread
			ssPayment.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			ssPayment.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			
			//turn on the edit mode
			ssPayment.EditModePermanent = true;

			//remove the border
			ssPayment.BorderStyle = BorderStyle.None;

			//Set the Spreadsheet defaults
			ssPayment.Sheets[0].RowCount = 3;
			// Starts with three rows; GetPayment and the Payment helpers change it to 3, 4 or 6
			// rows, and the save methods read that row count to decide which payment fields to
			// store.
			ssPayment.Sheets[0].ColumnCount = 2;
			ssPayment.Sheets[0].ColumnHeader.Visible = false;
			ssPayment.Sheets[0].RowHeader.Visible = false;
			ssPayment.Sheets[0].GrayAreaBackColor = this.BackColor;

			ssPayment.Sheets[0].DefaultStyle.CellType = new TextCellType();
			
			//Column 1 is for the labels
			ssPayment.Sheets[0].Columns[0].Locked = true;
			ssPayment.Sheets[0].Columns[0].Width = 125;
			ssPayment.Sheets[0].Columns[0].BackColor = objFrm.ssHeaderBackColor;
			ssPayment.Sheets[0].Columns[0].ForeColor = objFrm.ssHeaderForeColor;
			ssPayment.Sheets[0].Columns[0].HorizontalAlignment = CellHorizontalAlignment.Right;
			//Column 2
			ssPayment.Sheets[0].Columns[1].Width = 125;
			
			//Column 1 label
			ssPayment.Sheets[0].Columns[0].Font = new Font("Arial", 8, FontStyle.Bold);
			ssPayment.Sheets[0].Rows.Default.Height = defrowheight;

			//Labels
			ssPayment.Sheets[0].SetValue(0, 0, "Shipping Method:");
			// Row positions are relied on elsewhere: row 0 feeds CalculateShippingCosts, row 1 is
			// the salesperson, and row 2 drives GetPayment.
			ssPayment.Sheets[0].SetValue(1, 0, "Salesperson:");
			ssPayment.Sheets[0].SetValue(2, 0, "Payment Method:");
			
			ssPayment.Sheets[0].Cells[2, 0, 2, 1].Border = new LineBorder(Color.Sienna, 1, false, true, false, false);
		}
		/// <summary>
		/// Lays out the product lines sheet with fixed column positions that the formulas, the
		/// combo handler and SaveLineItems all address by index.
		/// </summary>
		public void BaseInitProductSpread()
		{
            // Method Private
			// Initilize the Products Spreadsheet

			//set the button draw mode
			ssProducts.ButtonDrawMode = ButtonDrawModes.CurrentColumn;
			
			//supress the scrollbar from appearing for the Products Spread
			ssProducts.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			
			//turn on the edit mode
			ssProducts.EditModePermanent = true;

            // Make Enter move to the next column
            FarPoint.Win.Spread.InputMap im = null;
            // Same Return-key remapping as on the totals sheet, so data entry moves along a line
            // item rather than down a column.
            im = this.ssProducts.GetRootWorkbook().GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal);
            im.Parent.Remove(new FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None));
            im.Put(new FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextColumnWrap);
			//Set number of columns
			ssProducts.Sheets[0].ColumnCount = 6;
			
			//Set Row Properties
			ssProducts.Sheets[0].Rows.Default.Height = defrowheight;
			
			//Set Column Header
			ssProducts.Sheets[0].ColumnHeader.Cells[0, 0, 0, 5].CellType = GreenGradientHeader;
			
			//Set the Spreadsheet defaults
			ssProducts.Sheets[0].DefaultStyle.CellType = new TextCellType();
			// Column order is fixed: A quantity, B item ID, C description, D discount, E unit
			// price, F item total; the sheet formulas use these letters.
			ssProducts.Sheets[0].RowHeader.Visible = false;
			ssProducts.Sheets[0].Columns[0].Label = "Qty";
			ssProducts.Sheets[0].Columns[1].Label = "ItemID";
			ssProducts.Sheets[0].Columns[2].Label = "Description";
			ssProducts.Sheets[0].Columns[3].Label = "Disc.";
			ssProducts.Sheets[0].Columns[4].Label = "Unit Price";
			ssProducts.Sheets[0].Columns[5].Label = "Item Total";
			
			// Unit price comes from the product lookup and the item total from a formula, so users
			// cannot type into either.
			ssProducts.Sheets[0].Columns[4, 5].Locked = true;
			
			//Modify the width
			ssProducts.Sheets[0].Columns[2].Width = 250;
			ssProducts.Sheets[0].Columns[5].Width = 75;
			
			//Set up proper cell types
			
			//Qty
			NumberCellType quantity = new NumberCellType();
			// Quantities show as whole numbers; SaveLineItems still rounds the stored value to an
			// int.
			quantity.DecimalPlaces = 0;
			ssProducts.Sheets[0].Columns[0].CellType = quantity;
			
			//Discount
			PercentCellType discount = new PercentCellType();
			// Discount is a fraction shown as a percent, so 0.1 shows as 10.00% and the line
			// formula multiplies by 1 minus it.
			discount.DecimalPlaces = 2;
			discount.SpinButton = true;
			ssProducts.Sheets[0].Columns[3].CellType = discount;

			//Unit Price & and Item Total
			CurrencyCellType currency = new CurrencyCellType();
			// One currency type shared by unit price and item total, with two decimals, separators
			// and negatives in red.
			currency.DecimalPlaces = 2;
			currency.NegativeRed = true;
			currency.ShowSeparator = true;
			ssProducts.Sheets[0].Columns[4, 5].CellType = currency;
		}

        /// <summary>
        /// Records the horizontal scale factor the form applies when adapting to the screen DPI;
        /// BaseInitBillShipSpread divides its row heights by it.
        /// </summary>
        protected override void ScaleControl(SizeF factor, BoundsSpecified specified)
        {
            dpiScale = factor.Width;
            base.ScaleControl(factor, specified);
        }

        /// <summary>
        /// 1 means no scaling; at 120 DPI against the 96 DPI design it becomes 1.25.
        /// </summary>
        private float dpiScale = 1;

		/// <summary>
		/// Lays out either address sheet: six rows by three columns, with the header text passed in
		/// spanning all three columns.
		/// </summary>
		public void BaseInitBillShipSpread(FpSpread ss, string ssheadtext)
		{
            // Method Private
			// Initilize the Bill To & Ship To Spreadsheets

            Color cGridColor = Color.Black;

            //supress the scrollbars
			ss.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			ss.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;

            // Layout of the panel and sheet is suspended while widths and heights change and
            // resumed at the end.
            this.tableLayoutPanel1.SuspendLayout();
            ss.SuspendLayout();

            //compute width
            ss.Width = 300;
			
			//turn on the edit mode
			ss.EditModePermanent = true;

			//Set the number of rows and columns on the sheet
			ss.Sheets[0].RowCount = 6;
			// Rows hold company, name, address, address 2, city/region/postal code, and
			// country/phone; DisplayOrder, AddCustData and the save methods use these positions.
			ss.Sheets[0].ColumnCount = 3;
			
			//Set the Spreadsheet defaults
			ss.Sheets[0].DefaultStyle.CellType = new TextCellType();
			
			//Remove the row headers
			ss.Sheets[0].RowHeader.Visible = false;
			
			//Column Header
			ss.Sheets[0].Models.ColumnHeaderSpan.Add(0, 0, 1, 3);
			// The single header cell spans the three columns and carries the given text.
			ss.Sheets[0].ColumnHeader.Cells[0, 0].Text = ssheadtext;
			ss.Sheets[0].ColumnHeader.Cells[0, 0].CellType = GreenGradientHeader;
			
			//Spanning
			ss.Sheets[0].Models.Span.Add(0, 0, 1, 3);
			// Rows 0 to 3 span all three columns; row 4 keeps city, region and postal code in
			// separate cells; row 5 has country in column 0 with phone spanning columns 1 and 2.
			ss.Sheets[0].Models.Span.Add(1, 0, 1, 3);
			ss.Sheets[0].Models.Span.Add(2, 0, 1, 3);
			ss.Sheets[0].Models.Span.Add(3, 0, 1, 3);
			ss.Sheets[0].Models.Span.Add(5, 1, 1, 2);

			//Set the widths of the columns
			ss.Sheets[0].Columns[0].Width = 120;
			// With the width fixed at 300, the first column gets 120 and the other two split the
			// rest: (300 - 120) / 2 = 90 each.
			ss.Sheets[0].Columns[1].Width = (ss.Width - 120) / 2;
			ss.Sheets[0].Columns[2].Width = (ss.Width - 120) / 2;

            //set gridlines
            FarPoint.Win.Spread.GridLine gridline = new FarPoint.Win.Spread.GridLine(GridLineType.Flat, cGridColor);
            ss.Sheets[0].HorizontalGridLine = gridline;
            ss.Sheets[0].VerticalGridLine = gridline;

            //Set the row heights
			ss.Sheets[0].Rows[0].Height = 20 / dpiScale;
			// Heights are divided by the DPI factor: at a factor of 1 each row is 20, at 1.25 each
			// row is 16.
			ss.Sheets[0].Rows[1].Height = 20 / dpiScale;
			ss.Sheets[0].Rows[2].Height = 20 / dpiScale;
			ss.Sheets[0].Rows[3].Height = 20 / dpiScale;
			ss.Sheets[0].Rows[4].Height = 20 / dpiScale;
			ss.Sheets[0].Rows[5].Height = 20 / dpiScale;

            ss.ResumeLayout();
            this.tableLayoutPanel1.ResumeLayout();
		}

		/// <summary>
		/// Sets the totals formulas in A1 notation, with C1 subtotal, B2 rate, C3 freight, C5
		/// amount paid; for example a subtotal of 100.00 at 8.5% gives tax 8.50, freight 14.00
		/// gives a total of 122.50, and with 0 paid the balance is 122.50.
		/// </summary>
		public void EnterTotalsSpread()
		{
            // Method Private
			// Enter the Formulas for Sales Tax, Total, and Balance Due

			//Sales Tax
			ssTotal.Sheets[0].Cells[1, 2].Formula = "C1*B2";
			
			//Total
			ssTotal.Sheets[0].Cells[3, 2].Formula = "ROUND(SUM(C1:C3),2)";
			
			//Balance Due
			ssTotal.Sheets[0].Cells[5, 2].Formula = "C4-C5";
		}
		/// <summary>
		/// Turns the three payment value cells into combo boxes: fixed shipping methods,
		/// salespeople from the database, and a fixed list of payment methods.
		/// </summary>
		public void EnterPaymentSpread()
		{
            // Method Private
			// Enter the combo boxes for the Payment Spreadsheet
			
			//*** Shipping Method ***
			//Declare the combo box
			ComboBoxCellType ComboBox1 = new ComboBoxCellType();
			
			//Populate the combo box from a string array
			string[] items = new string[3];
			string[] itemsdata = new string[3];
			
			// Each shipping name is paired with an item data code, but the handlers and the save
			// methods use the displayed text, which CalculateShippingCosts compares against these
			// exact names.
			items[0] = "Ground";
			itemsdata[0] = "1";
			items[1] = "2-Day";
			itemsdata[1] = "2";
			items[2] = "Overnight";
			itemsdata[2] = "3";
			
			ComboBox1.Items = items;
			ComboBox1.ItemData = itemsdata;
			
			//Set the combo box as the cell type
			ssPayment.Sheets[0].Cells[0,1].CellType = ComboBox1;
			
			//*** Salesperson ***
			//Populate the combo box from the DB table
			
			//Need a reference to the Orders class in the valmeNia for this
			Orders order = new Orders(Config.ConnectionString);
			DataTable EmpTable;
			EmpTable = order.GetEmployees();
			
			//Declare the combo box
			ComboBoxCellType ComboBox = new ComboBoxCellType();
			//Populate the combo box from a string array (one created from the table above)
			string[] itemsemps = new string[EmpTable.Rows.Count];
			int i = 0;

			for (i = 0; i <= EmpTable.Rows.Count - 1; i++) 
			{
				// Each salesperson entry is the fpName column of one employee row, in table order.
				itemsemps[i] = (string) EmpTable.Rows[i]["fpName"];
			}
			
			ComboBox.Items = itemsemps;
			
			//Set the combo box as the cell type
			ssPayment.Sheets[0].Cells[1, 1].CellType = ComboBox;
			
			//*** Payment Method ***
			//Populate the combo box for Payment Method
			ComboBoxCellType ComboBox2 = new ComboBoxCellType();
			//Populate the combo box from a string array
			string[] itemspaymeth = new string[9];
			// These strings are matched exactly by the switch in GetPayment, so changing a name
			// here needs the same change there.
			itemspaymeth[0] = "COD";
			itemspaymeth[1] = "Cash";
			itemspaymeth[2] = "Check";
			itemspaymeth[3] = "AMEX";
			itemspaymeth[4] = "Discover";
			itemspaymeth[5] = "Mastercard";
			itemspaymeth[6] = "Visa";
			itemspaymeth[7] = "PO (Net 30)";
			itemspaymeth[8] = "PO (Net 60)";
			
			ComboBox2.Items = itemspaymeth;
			
			//Set the combo box as the cell type
			ssPayment.Sheets[0].Cells[2, 1].CellType = ComboBox2;
		}
		/// <summary>
		/// Fills the item ID combo from the product table and sets the line total and bottom-row
		/// sum formulas.
		/// </summary>
		public void EnterProductSpread()
		{
		 // Method Private
			// Enter the combo box and formulas for the Products Spreadsheet
			
			ComboBoxCellType ComboBox = new ComboBoxCellType();
            int r = 0;

            //*** Populate the Product dropdown ***
            Products prod = new Products(Config.ConnectionString);
            // The table is kept in prodtable for the lookups in ssProducts_ComboSelChange.
            prodtable = prod.GetProducts();
            DataTable dtbl = prodtable;

            //set the PK on the staging datatable
            DataColumn pk1 = dtbl.Columns["ProductID"];
            // Adding a unique constraint to ProductID makes ADO.NET throw if the loaded table
            // already holds a duplicate ID.
            UniqueConstraint uc = new UniqueConstraint("ProdID", pk1);
            dtbl.Constraints.Add(uc);
            DataColumn[] pta = new DataColumn[1];
            pta[0] = pk1;
            // The primary key is what makes prodtable.Rows.Find work; without it Find throws a
            // MissingPrimaryKeyException.
            dtbl.PrimaryKey = pta;

            //create the dropdown with productIDs
            string[] itemsprods = new string[dtbl.Rows.Count];

            for (r = 0; r <= dtbl.Rows.Count - 1; r++)
            {
                itemsprods[r] = dtbl.Rows[r]["ProductID"].ToString();
            }

			ComboBox.Items = itemsprods;
            // The combo returns its value as a string, so the selected item passed to Rows.Find is
            // the product ID text.
            ComboBox.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.String;

			ssProducts.Sheets[0].Columns[1].CellType = ComboBox;
			
			//Initialize the formula for the Total column
			ssProducts.Sheets[0].Columns[5].Formula = "(A1*E1) * (1-D1)";
			
			//Initialize the formulae for the Total & Subtotal columns on the last row
			int lastRow = ssProducts.Sheets[0].RowCount - 1;
			// The column formula above gives each row quantity times price times one minus
			// discount, e.g. 3 at 12.00 with 10% off is 32.40; the last row then sums earlier
			// rows, e.g. with 10 rows lastRow is 9 and the formula reads SUM(F1:F8).
			ssProducts.Sheets[0].Cells[lastRow, 5].Formula = "SUM(F1:F" + (lastRow - 1).ToString() + ")";
			// The quantity sum in the last row is what CalculateShippingCosts reads as the case
			// count.
			ssProducts.Sheets[0].Cells[lastRow, 0].Formula = "SUM(A1:A" + (lastRow - 1).ToString() + ")";
		}
		/// <summary>
		/// Switches all five sheets together between read-only (viewing) and normal (entry or
		/// editing).
		/// </summary>
		public void LockSpreads(bool lockall)
		{
            // Method Private
			// Lock/Unlock the spreadsheet controls
			
			_lockSpreads(ssBillTo, lockall);
			_lockSpreads(ssShipTo, lockall);
			_lockSpreads(ssProducts, lockall);
			_lockSpreads(ssPayment, lockall);
			_lockSpreads(ssTotal, lockall);
		}
		/// <summary>
		/// Only the first sheet of each spread is changed; true gives read-only, false restores
		/// normal operation.
		/// </summary>
		public void _lockSpreads(FpSpread ss, bool lockall)
		{
			//lockall = true //else unlock all
			
			if (lockall) 
			{
				ss.Sheets[0].OperationMode = OperationMode.ReadOnly;
            } 
            else 
            {
                ss.Sheets[0].OperationMode = OperationMode.Normal;
            }
		}
		/// <summary>
		/// Loads an order by number and writes it into the sheets; header fields come from the
		/// first row returned and each returned row becomes one product line, so GetOrder is
		/// expected to return one row per line item.
		/// </summary>
		public void DisplayOrder()
		{
            // Method Private
			// Retrieve the Order details from the db and display them in the spreadsheet controls
			
			if (OrderNumber == 0) 
			{
                System.Windows.Forms.MessageBox.Show("The order number could not be determined. The order will not be displayed.", "Order Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				return;
			}
			
			//Instantiate class
			Orders orderitem = new Orders(Config.ConnectionString);
			
			//Retrieve data
			DataTable dtorder = orderitem.GetOrder(OrderNumber);
			
			//See if anything was returned
			if (dtorder.Rows.Count == 0) 
			{
                System.Windows.Forms.MessageBox.Show("The order was not found. The order will not be displayed.", "Order Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				return;
			}
			
			//Set the current row to the first row
			int i = 0;
			
			//Display Order Properties
			
			ssBillTo.Sheets[0].SetValue(0, 0, dtorder.Rows[i]["BillCompany"]);
			// Same cell positions as AddCustData, so a stored order and a new customer fill the
			// sheets alike.
			ssBillTo.Sheets[0].SetValue(1, 0, dtorder.Rows[i]["BillName"]);
			ssBillTo.Sheets[0].SetValue(2, 0, dtorder.Rows[i]["BillAddress"]);
			ssBillTo.Sheets[0].SetValue(3, 0, dtorder.Rows[i]["BillAddress2"]);
			ssBillTo.Sheets[0].SetValue(4, 0, dtorder.Rows[i]["BillCity"]);
			ssBillTo.Sheets[0].SetValue(4, 1, dtorder.Rows[i]["BillRegion"]);
			ssBillTo.Sheets[0].SetValue(4, 2, dtorder.Rows[i]["BillPostalCode"]);
			ssBillTo.Sheets[0].SetValue(5, 0, dtorder.Rows[i]["BillCountry"]);
			ssBillTo.Sheets[0].SetValue(5, 1, dtorder.Rows[i]["BillPhone"]);
			
			ssShipTo.Sheets[0].SetValue(0, 0, dtorder.Rows[i]["ShipCompany"]);
			ssShipTo.Sheets[0].SetValue(1, 0, dtorder.Rows[i]["ShipName"]);
			ssShipTo.Sheets[0].SetValue(2, 0, dtorder.Rows[i]["ShipAddress"]);
			ssShipTo.Sheets[0].SetValue(3, 0, dtorder.Rows[i]["ShipAddress2"]);
			ssShipTo.Sheets[0].SetValue(4, 0, dtorder.Rows[i]["ShipCity"]);
			ssShipTo.Sheets[0].SetValue(4, 1, dtorder.Rows[i]["ShipRegion"]);
			ssShipTo.Sheets[0].SetValue(4, 2, dtorder.Rows[i]["ShipPostalCode"]);
			ssShipTo.Sheets[0].SetValue(5, 0, dtorder.Rows[i]["ShipCountry"]);
			ssShipTo.Sheets[0].SetValue(5, 1, dtorder.Rows[i]["ShipPhone"]);
			
			// The three choices are written as plain values into the combo cells, so the save
			// methods read them back as text.
			ssPayment.Sheets[0].Cells[0, 1].Value = dtorder.Rows[i]["ShipMethod"];
			ssPayment.Sheets[0].Cells[1, 1].Value = dtorder.Rows[i]["SalesPerson"];
			ssPayment.Sheets[0].Cells[2, 1].Value = dtorder.Rows[i]["PaymentMethod"];
			
			//*** Payment Method Specific ***
			// The method shapes the payment rows as a pick of it does (labels, masks, row count);
			// each non-blank stored detail then goes into its row.
			GetPayment(dtorder.Rows[i]["PaymentMethod"].ToString());
			if (!string.IsNullOrEmpty(dtorder.Rows[i]["PaymentNumber"].ToString().Trim())) 
			{
				ssPayment.Sheets[0].Cells[3, 1].Value = dtorder.Rows[i]["PaymentNumber"];
			}
			if (!string.IsNullOrEmpty(dtorder.Rows[i]["CardExpDate"].ToString().Trim())) 
			{
				ssPayment.Sheets[0].Cells[4, 1].Value = dtorder.Rows[i]["CardExpDate"];
			}
			if (!string.IsNullOrEmpty(dtorder.Rows[i]["CardholderName"].ToString().Trim())) 
			{
				ssPayment.Sheets[0].Cells[5, 1].Value = dtorder.Rows[i]["CardholderName"];
			}
			
			ssTotal.Sheets[0].Cells[0, 2].Value = dtorder.Rows[i]["OrderSubtotal"];
			ssTotal.Sheets[0].Cells[1, 2].Value = dtorder.Rows[i]["OrderTax"];
			// An order being edited keeps its tax formula, so the stored tax gives back its rate;
			// a viewed order shows the stored tax alone, the label spanning over the rate cell.
			if (orderaction == OrderEntry.fpOrderEntry.fpOrderEntry.enumSearchType.EditOrder)
				ssTotal.Sheets[0].SetValue(1, 1, Convert.ToDouble(dtorder.Rows[i]["OrderSubtotal"]) == 0 ? 0 : Convert.ToDouble(dtorder.Rows[i]["OrderTax"]) / Convert.ToDouble(dtorder.Rows[i]["OrderSubtotal"]));
			else
				ssTotal.Sheets[0].Models.Span.Add(1, 0, 1, 2);
			ssTotal.Sheets[0].Cells[2, 2].Value = dtorder.Rows[i]["Freight"];
			ssTotal.Sheets[0].Cells[3, 2].Value = dtorder.Rows[i]["OrderTotal"];
			ssTotal.Sheets[0].Cells[4, 2].Value = dtorder.Rows[i]["AmtPaid"];
			ssTotal.Sheets[0].Cells[5, 2].Value = dtorder.Rows[i]["BalanceDue"];
			
			//Line Items
			int maxRow = dtorder.Rows.Count - 1;
			// Line items fill product rows from row 0 downward, one per returned row, including
			// the stored line total.
			for (i = 0; i <= maxRow; i++) 
			{
				ssProducts.Sheets[0].SetValue(i, 0, dtorder.Rows[i]["Quantity"]);
				ssProducts.Sheets[0].SetValue(i, 1, dtorder.Rows[i]["ProductID"]);
				ssProducts.Sheets[0].SetValue(i, 2, dtorder.Rows[i]["Description"]);
				ssProducts.Sheets[0].SetValue(i, 3, dtorder.Rows[i]["Discount"]);
				ssProducts.Sheets[0].SetValue(i, 4, dtorder.Rows[i]["UnitPrice"]);
                ssProducts.Sheets[0].SetValue(i, 5, dtorder.Rows[i]["LineTotal"]);
			}
		}
		/// <summary>
		/// Splits CustomerDetails on tabs, takes field 0 as the customer key and copies the address
		/// fields into both address sheets; e.g. a record starting "17" sets custid to 17, while a
		/// non-numeric field 0 makes Convert.ToInt32 throw a FormatException.
		/// </summary>
		public void GetCustDetails()
		{
            string[] info = null;
            string custdtls = CustomerDetails;
            info = custdtls.Split('\t');
            custid = System.Convert.ToInt32(info[0]);

            AddCustData(ssBillTo, info);
            AddCustData(ssShipTo, info);
        }

		/// <summary>
		/// Maps record fields to cells: 2 company, 3 name, 5 and 6 address lines, 7 city, 8 region,
		/// 9 postal code, 10 country, 11 phone; fields 0, 1 and 4 are not placed in the sheet.
		/// </summary>
		public void AddCustData(FpSpread ss, string[] aryCust)
		{
            if (aryCust.GetUpperBound(0) >= 2)
            {
                ss.Sheets[0].SetValue(0, 0, aryCust[2]);
                ss.Sheets[0].SetValue(1, 0, aryCust[3]);
                ss.Sheets[0].SetValue(2, 0, aryCust[5]);
                ss.Sheets[0].SetValue(3, 0, aryCust[6]);
                ss.Sheets[0].SetValue(4, 0, aryCust[7]);
                ss.Sheets[0].SetValue(4, 1, aryCust[8]);
                ss.Sheets[0].SetValue(4, 2, aryCust[9]);
                ss.Sheets[0].SetValue(5, 0, aryCust[10]);
                ss.Sheets[0].SetValue(5, 1, aryCust[11]);
            }
		}
		/// <summary>
		/// Shapes the payment sheet for the chosen method and sets Amount Paid: card, COD, cash and
		/// check count as paid in full, both purchase-order choices as unpaid.
		/// </summary>
		public void GetPayment(string paymethod)
		{
            // Method Private
			// Set the training text for the payment details
			// Parameters to pass:
			//paymethod = payment method specified
			
			
			bool payment;
			payment = false;
			
			switch (paymethod) 
			{
				case "AMEX":
				case "Discover":
				case "Mastercard":
				case "Visa":
					this.PaymentCreditCard();
					payment = true;
					break;
				case "PO (Net 30)":
				case "PO (Net 60)":
					this.PaymentPOCheck();
					payment = false;
					break;
				case "COD":
				case "Cash":
					this.PaymentCODCash();
					payment = true;
					break;
				case "Check":
					this.PaymentPOCheck();
					payment = true;
					break;
				
			}
			
			
			// Paid methods copy the current Total into Amount Paid, so the Balance Due formula
			// gives 0; otherwise Amount Paid is 0 and the balance equals the total. An unlisted or
			// null method leaves the flag false and the amount 0.
			if (payment) {
				ssTotal.Sheets[0].SetValue(4, 2, ssTotal.Sheets[0].GetValue(3, 2));
			} else {
				ssTotal.Sheets[0].SetValue(4, 2, 0);
            }

        }
        /// <summary>
        /// Grows the payment sheet to six rows, labels the card number, expiry and cardholder rows,
        /// and gives the first two input masks.
        /// </summary>
        public void PaymentCreditCard()
		{
            // Method Private
			ssPayment.Sheets[0].RowCount = 6;
			ssPayment.Sheets[0].SetValue(3, 0, "Card Number:");
			ssPayment.Sheets[0].SetValue(4, 0, "Exp. Date:");
			ssPayment.Sheets[0].SetValue(5, 0, "Cardholder Name:");
			
			//credit card format
			MaskCellType maskCC = new MaskCellType();
			// Sixteen digit placeholders, so the card number cell accepts up to sixteen digits.
			maskCC.Mask = "################";
			ssPayment.Sheets[0].Cells[3, 1].CellType = maskCC;
			
			MaskCellType maskdate = new MaskCellType();
			// Two digits, a slash, then four digits.
			maskdate.Mask = "##/####";
			ssPayment.Sheets[0].Cells[4, 1].CellType = maskdate;
		}

		/// <summary>
		/// Shrinks back to the three fixed rows, dropping any card or payment-number rows.
		/// </summary>
		public void PaymentCODCash()
		{
            // Method Private

			ssPayment.Sheets[0].RowCount = 3;
			
		}
		/// <summary>
		/// Four rows: the extra row takes a free-text payment number and is cleared when it is
		/// added, so a number already typed survives a later tax rate or freight change.
		/// </summary>
		public void PaymentPOCheck()
		{
            // Method Private

			bool added = ssPayment.Sheets[0].RowCount != 4;
			ssPayment.Sheets[0].RowCount = 4;
			ssPayment.Sheets[0].SetValue(3, 0, "Payment Number:");
			//Check Number
			ssPayment.Sheets[0].Cells[3, 1].CellType = new TextCellType();
			if (added) ssPayment.Sheets[0].Cells[3, 1].Text = "";
		}
		/// <summary>
		/// Searches a table for the entry whose value equals the text and returns its key; 0 means
		/// not found, so a real key of 0 is indistinguishable from a miss.
		/// </summary>
		public int ReturnHashID(string searchtext, Hashtable htable)
		{
            // Method Private
            // Find the customer ID for a salesperson or shipping method

            int retcustID = 0;
			DictionaryEntry de;
			de = new DictionaryEntry();
        foreach (DictionaryEntry de_loopVariable in htable) {
				de = de_loopVariable;
				if (searchtext == (string) de.Value) {
					retcustID = (int) de.Key;
					break;
				}
			}
			return retcustID;
		}
		/// <summary>
		/// Writes an estimated freight into the totals sheet: a base charge for the first case plus
		/// a per-case charge for each extra case, by shipping method.
		/// </summary>
		public void CalculateShippingCosts(string shipmethod)
		{
            // Method Private
            // Calculate the estimated shipping costs

            double freight = 0;
			double base_shipAmt = 0;
			double ext_shipAmt = 0;
			double cases = 0;
			
			// Reads the quantity sum from the last product row as a double; the unboxing cast
			// needs a double there.
			cases = (double) ssProducts.Sheets[0].GetValue(ssProducts.Sheets[0].RowCount - 1, 0);
			
			if (shipmethod == "Ground") 
			{
				//1st case is on base, then 2.00 adds thereafter
				base_shipAmt = 10;
				ext_shipAmt = 2;
			} 
			else if (shipmethod == "2-Day") 
			{
				//1st case is at base, then 5.00 adds thereafter
				base_shipAmt = 15;
				ext_shipAmt = 5;
			} 
			else if (shipmethod == "Overnight") 
			{
				//1st case is at base, then 9.00 adds thereafter
				base_shipAmt = 30;
				ext_shipAmt = 9;
			}
			
			// For Ground with 4 cases: 10 + (4 - 1) x 2 = 16; for Overnight with 2 cases: 30 + 9 =
			// 39. An unknown method leaves both rates at 0, so freight is 0.
			freight = base_shipAmt + (cases - 1) * ext_shipAmt;

			// With no cases the formula above would give base minus the per-case charge, so the
			// result is forced to 0.
			if (cases == 0) 
			{
				freight = 0;
			}

			ssTotal.Sheets[0].SetValue(2, 2, freight);
		}
		#endregion

		#region Spreadsheet events
		/// <summary>
		/// Reacts to product sheet changes: one branch copies a column-5 value into the Subtotal
		/// cell, the other reruns freight when the quantity sum on the last row changes.
		/// </summary>
		private void ssProducts_Sheet1_CellChanged(System.Object sender, FarPoint.Win.Spread.SheetViewEventArgs e)
		{
			int maxRow = ssProducts.Sheets[0].RowCount - 1;
			
			if (e.Row == 499 & e.Column == 5)
			{
				ssTotal.Sheets[0].SetValue(0, 2, ssProducts.Sheets[0].GetValue(maxRow, 5));
			} 
			else if (e.Row == maxRow & e.Column == 0) 
			{
				//force updating on the sheet
				ssProducts.EditMode = false;
				
				// Ending edit mode commits the cell being edited before the freight is recomputed
				// from the shipping method text in the payment sheet.
				this.CalculateShippingCosts(ssPayment.Sheets[0].Cells[0, 1].Text);
			}
        }
		/// <summary>
		/// Saves according to mode, then closes the parent's child forms and shows the invoice; a
		/// failed save returns early and leaves the form open.
		/// </summary>
		private void btnSavePrint_Click(object sender, System.EventArgs e)
		{
			//This event handles the validation of the form and the call
			//to the validation class
			
			bool OrderSaved = true;;
			
			if (orderaction == OrderEntry.fpOrderEntry.fpOrderEntry.enumSearchType.EnterOrder) 
			{
				OrderSaved = this.SaveNewOrder();
			} 
			else if (orderaction == OrderEntry.fpOrderEntry.fpOrderEntry.enumSearchType.EditOrder) 
			{
				OrderSaved = this.SaveEditedOrder(); 
			}
			

			if (!OrderSaved) 
			{
				return;
			}
			
			// FindOrder never saves, since OrderSaved keeps its initial true; both branches close
			// the child forms and then print.
			if (orderaction == OrderEntry.fpOrderEntry.fpOrderEntry.enumSearchType.FindOrder) 
			{
				objFrm.CloseOpenChildrenForms();
				PrintInvoiceFrm();
            } 
            else 
            {
                objFrm.CloseOpenChildrenForms();
                PrintInvoiceFrm();
            }
        }
		
		/// <summary>
		/// Shows the invoice modally with this form as owner, passing the parent form.
		/// </summary>
		public void PrintInvoiceFrm()
		{
            // Method Private
            invoice invfrm = new invoice(objFrm);
			invfrm.ShowDialog(this);
		}
		
		/// <summary>
		/// Reacts to a combo pick in the payment sheet: row 0 recomputes freight, row 2 reshapes
		/// payment details and Amount Paid; a salesperson pick only stores its text.
		/// </summary>
		private void ssPayment_ComboSelChange(System.Object sender, FarPoint.Win.Spread.EditorNotifyEventArgs e)
		{
			// This event handles the changing of combo box selection ONLY in the Payment Spreadsheet
			
			object mthoditem = null;
			
			// No item selected yet, so there is nothing to store or recalculate.
			if (((FarPoint.Win.FpCombo) e.EditingControl).SelectedIndex == -1) return;
			
			int rt = e.Row;
			
			//Get the item selected
			mthoditem = ((FarPoint.Win.FpCombo) e.EditingControl).SelectedItem;
			
			//Set the text value for the cell
			ssPayment.Sheets[0].SetValue(e.Row, e.Column, mthoditem);
			
			
			//Get the shipping cost details based on the method selected
			if (rt == 0) 
			{
				// The selected text is written into the cell first, so later reads of the cell see
				// the new choice.
				this.CalculateShippingCosts(mthoditem.ToString());
				//Determine the payment details
			} 
			else if (rt == 2) 
			{
				this.GetPayment(mthoditem.ToString());
			}
			
		}
		
		/// <summary>
		/// When the subtotal, tax rate or freight changes outside of loading, Amount Paid is
		/// recomputed from the current payment method so the total and balance stay in step.
		/// </summary>
		private void ssTotal_Sheet1_CellChanged(System.Object sender, FarPoint.Win.Spread.SheetViewEventArgs e)
		{
            //This event handles recalculations of payment details (i.e. Amount Paid)
            //when certain items are changes only
            if (!(loadingform))
            {
                // The & operator binds tighter than |, so this reads (rate cell) or (freight
                // cell) or (subtotal cell).
                if (e.Column == 1 & e.Row == 1 | e.Column == 2 & e.Row == 2 | e.Column == 2 & e.Row == 0)
                {
                    GetPayment((ssPayment.Sheets[0].GetValue(2, 1) == null ? null : ((object) ssPayment.Sheets[0].GetValue(2, 1)).ToString()));
                }
            }
		}
		
		/// <summary>
		/// On an item ID pick, copies the product's name and price from prodtable into the
		/// description and unit price cells of that row.
		/// </summary>
		private void ssProducts_ComboSelChange(object sender, FarPoint.Win.Spread.EditorNotifyEventArgs e)
		{
            object selitem = null;
            selitem = ((FarPoint.Win.FpCombo)(object)e.EditingControl).SelectedItem;
            if (selitem != null)
            {
                DataRow row = null;

                // Finds the product by primary key; this relies on EnterProductSpread having set
                // ProductID as the key.
                row = prodtable.Rows.Find(selitem);
                ssProducts.Sheets[0].SetValue(e.Row, 2, row["Product"]);
                // The product ID is also kept as the description cell's tag.
                ssProducts.Sheets[0].SetTag(e.Row, 2, selitem);
                ssProducts.Sheets[0].SetValue(e.Row, 4, row["Price"]);
            }
        }
#endregion

		#region Button events
        /// <summary>
        /// Asks for confirmation, then lets the parent close its child forms; nothing is saved.
        /// </summary>
        private void btnCancel_Click(object sender, System.EventArgs e)
        {
			//Cancel the order - whole thing, not just the form
			System.Windows.Forms.DialogResult msgDelete = MessageBox.Show("Are you sure you want to cancel?","Cancel Confirm",MessageBoxButtons.YesNo,MessageBoxIcon.Question);
            if (msgDelete == System.Windows.Forms.DialogResult.Yes) 
            {
                this.objFrm.CloseOpenChildrenForms();
            }
        }
		#endregion

		#region Save Order

		/// <summary>
		/// Validates the entry, inserts the order header through AddOrder, then the line items
		/// under the returned number, and passes that number to the parent. It returns false
		/// without writing anything when a required choice or line item is missing, and false after
		/// the header insert when AddOrder returns 0.
		/// </summary>
		public bool SaveNewOrder()
		{
            // Method Public
			//Insert the Order header then the line items
			//In: Get active row
				//m_ordernum
				//CustomerDetails
				//active order row
			//Out:
				//ordernum
			//Not used:
				//m_display
			
			//Check for items that the entry wizard missed
			//These should have been corrected by the validation class

			int lineitemcnt = this.ReturnLineItemCount();
			// lineitemcnt is the number of filled product rows counted down from the top; 0 blocks
			// the save.
			string errmsg = "";
			int ordernum = 0;
			// correctstring turns empty or null into a single space, so the Trim checks below see
			// an unselected choice as empty.
			string shipMethod = correctstring(ssPayment.Sheets[0].Cells[0, 1].Text);
			string payMeth = correctstring((ssPayment.Sheets[0].GetValue(2, 1) == null ? null : ((object) ssPayment.Sheets[0].GetValue(2, 1)).ToString()));
			string salesPer = correctstring(ssPayment.Sheets[0].Cells[1, 1].Text);

			//Check all err conditions
			if (string.IsNullOrEmpty(shipMethod.Trim())) 
			{
				// Each problem adds one line ending in a carriage return, so all omissions are
				// reported together in one message.
				errmsg = "- You did not select a Shipping Method" + (char) 13;
			}
			if (string.IsNullOrEmpty(payMeth.Trim())) 
			{
				errmsg += "- You did not select a Payment Method" + (char) 13;
			}
			if (string.IsNullOrEmpty(salesPer.Trim())) 
			{
				errmsg += "- You did not select a Sales Person" + (char) 13;
			}
			if (lineitemcnt == 0) 
			{
				errmsg += "- You did not select any Line Items to save" + (char) 13;
			}
			
			// Payment specific fields
			string pmtNum = " ";
			string cardExp = " ";
			string cardName = " ";
			int pmtrows = ssPayment.Sheets[0].RowCount;
            
			// The row count set by the payment helpers decides which fields exist: 4 rows means a
			// payment number, 6 means the card number and details; otherwise the three fields keep
			// a single space.
			if (pmtrows == 4) 
			{
				pmtNum = ssPayment.Sheets[0].GetValue(3, 1) as string;
				if ((pmtNum == null)) 
				{
					errmsg += "- You did not enter a Payment Number" + (char) 13;
				}
			} 
			else if (pmtrows == 6) 
			{
				pmtNum = Convert.ToString(ssPayment.Sheets[0].GetValue(3, 1));
				cardExp = ssPayment.Sheets[0].GetValue(4, 1) as string;
				cardName = ssPayment.Sheets[0].GetValue(5, 1) as string;
				if ((cardExp == null)) 
				{
					errmsg += "- You did not enter the Card Expiration Date" + (char) 13;
				}
				if ((cardName == null)) 
				{
					errmsg += "- You did not enter the Cardholder name" + (char) 13;
				}
			}
			
			if (!string.IsNullOrEmpty(errmsg)) 
			{
                // One warning lists all the problems; returning false keeps the form open for
                // correction.
                System.Windows.Forms.MessageBox.Show("Your order has not been saved for the following reason(s):" + (char) 13 + (char) 13 + errmsg + (char) 13 + (char) 13 + "Please correct these omissions then try saving again.", "Order Save Problem", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning);
				return false;
			}
			
			//Get the class references
			string shipCom = null;
			string shipName = null;
			string shipAdd1 = null;
			string shipAdd2 = null;
			string shipCity = null;
			string shipReg = null;
			string shipPC = null;
			string shipCnt = null;
			string shipPhone = null;
			string payCom = null;
			string payName = null;
			string payAdd1 = null;
			string payAdd2 = null;
			string payCity = null;
			string payReg = null;
			string payPC = null;
			string payCnt = null;
			string payPhone = null;

			// Each address cell is read with ToString, so every one of them is expected to hold a
			// value.
			Orders orderline = new Orders(Config.ConnectionString);
			shipCom = ((object) ssShipTo.Sheets[0].GetValue(0, 0)).ToString();
			shipName = ((object) ssShipTo.Sheets[0].GetValue(1, 0)).ToString();
			shipAdd1 = ((object) ssShipTo.Sheets[0].GetValue(2, 0)).ToString();
			shipAdd2 = ((object) ssShipTo.Sheets[0].GetValue(3, 0)).ToString();
			shipCity = ((object) ssShipTo.Sheets[0].GetValue(4, 0)).ToString();
			shipReg = ((object) ssShipTo.Sheets[0].GetValue(4, 1)).ToString();
			shipPC = ((object) ssShipTo.Sheets[0].GetValue(4, 2)).ToString();
			shipCnt = ((object) ssShipTo.Sheets[0].GetValue(5, 0)).ToString();
			shipPhone = ((object) ssShipTo.Sheets[0].GetValue(5, 1)).ToString();

			payCom = ((object) ssBillTo.Sheets[0].GetValue(0, 0)).ToString();
			payName = ((object) ssBillTo.Sheets[0].GetValue(1, 0)).ToString();
			payAdd1 = ((object) ssBillTo.Sheets[0].GetValue(2, 0)).ToString();
			payAdd2 = ((object) ssBillTo.Sheets[0].GetValue(3, 0)).ToString();
			payCity = ((object) ssBillTo.Sheets[0].GetValue(4, 0)).ToString();
			payReg = ((object) ssBillTo.Sheets[0].GetValue(4, 1)).ToString();
			payPC = ((object) ssBillTo.Sheets[0].GetValue(4, 2)).ToString();
			payCnt = ((object) ssBillTo.Sheets[0].GetValue(5, 0)).ToString();
			payPhone = ((object) ssBillTo.Sheets[0].GetValue(5, 1)).ToString();

			decimal freight = Convert.ToDecimal((double) (((object) ssTotal.Sheets[0].GetValue(2, 2)) == null ? null : ((object) ssTotal.Sheets[0].GetValue(2, 2))));
			decimal subtotal = Convert.ToDecimal((double) (((object) ssTotal.Sheets[0].GetValue(0, 2))));
			decimal tax = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(1, 2));
			decimal amtpaid = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(4, 2));
			decimal ordertotal = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(3, 2));
			decimal balance = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(5, 2));
			// AddOrder returns the new order number, which the line items are saved under and
			// which is handed back to the parent.
			ordernum = orderline.AddOrder(custid, salesPer.ToString(), shipMethod.ToString(), Convert.ToDecimal(freight), shipCom.ToString(), shipName.ToString(), shipAdd1.ToString(), shipAdd2.ToString(), shipCity.ToString(), shipReg.ToString(), shipPC.ToString(), shipCnt.ToString(), shipPhone.ToString(), payCom.ToString(), payName.ToString(), payAdd1.ToString(), payAdd2.ToString(), payCity.ToString(), payReg.ToString(), payPC.ToString(), payCnt.ToString(), payPhone.ToString(), payMeth.ToString(), pmtNum.ToString(), cardExp.ToString(), cardName.ToString(), Convert.ToDecimal(subtotal), Convert.ToDecimal(ordertotal), Convert.ToDecimal(amtpaid), Convert.ToDecimal(balance), Convert.ToDecimal(tax));
			
			//Save the resulting order number
			if (ordernum == 0) 
			{
                // An order number of 0 is treated as failure, so no line items are written.
                System.Windows.Forms.MessageBox.Show("There was a problem retreving the newly added order number");
				return false;
			}
			//Populate order line values
			this.SaveLineItems(lineitemcnt, ordernum);
			
			//set the new ordernum
			objFrm.OrderNumber = ordernum;
			
			return true;
		}
		
		/// <summary>
		/// Validates like SaveNewOrder, then updates the header of OrderNumber and replaces its
		/// line items with the current sheet rows.
		/// </summary>
		public bool SaveEditedOrder()
		{
// Method Public
			//Insert the Order header then the line items
			//In: Get active row
				//m_ordernum
				//CustomerDetails
				//active order row
			//Out:
				//ordernum
			//Not used:
				//m_display
			
			//Check for items that the entry wizard missed
			//These should have been corrected by the validation class

			int ordernum = this.OrderNumber;
			int lineitemcnt = this.ReturnLineItemCount();
			string errmsg = "";
			string shipMethod = correctstring(ssPayment.Sheets[0].Cells[0, 1].Text);
			string payMeth = correctstring(((object) ssPayment.Sheets[0].GetValue(2, 1)).ToString());
			string salesPer = correctstring(ssPayment.Sheets[0].Cells[1, 1].Text);
			
			//Check all err conditions
			if (string.IsNullOrEmpty(shipMethod.Trim())) 
			{
				errmsg = "- You did not select a Shipping Method" + (char) 13;
			}
			if (string.IsNullOrEmpty(payMeth.Trim())) 
			{
				errmsg += "- You did not select a Payment Method" + (char) 13;
			}
			if (string.IsNullOrEmpty(salesPer.Trim())) 
			{
				errmsg += "- You did not select a Sales Person" + (char) 13;
			}
			if (lineitemcnt == 0) 
			{
				errmsg += "- You did not select any Line Items to save" + (char) 13;
			}
			
			if (!string.IsNullOrEmpty(errmsg)) 
			{
                System.Windows.Forms.MessageBox.Show("Your order has not been saved for the following reason(s):" + (char) 13 + (char) 13 + errmsg + (char) 13 + (char) 13 + "Please correct these errors then try saving again.", "Order Save Problem", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning);
				return false;
			}
			
			//Get the class references
			string shipCom = null;
			string shipName = null;
			string shipAdd1 = null;
			string shipAdd2 = null;
			string shipCity = null;
			string shipReg = null;
			string shipPC = null;
			string shipCnt = null;
			string shipPhone = null;
			string payCom = null;
			string payName = null;
			string payAdd1 = null;
			string payAdd2 = null;
			string payCity = null;
			string payReg = null;
			string payPC = null;
			string payCnt = null;
			string payPhone = null;

			Orders orderline = new Orders(Config.ConnectionString);
			
			// GetString turns empty cells into empty strings, so blank address fields are passed
			// through as empty text.
			shipCom = GetString(ssShipTo.Sheets[0].GetValue(0, 0));
			shipName = GetString(ssShipTo.Sheets[0].GetValue(1, 0));
			shipAdd1 = GetString(ssShipTo.Sheets[0].GetValue(2, 0));
			shipAdd2 = GetString(ssShipTo.Sheets[0].GetValue(3, 0));
			shipCity = GetString(ssShipTo.Sheets[0].GetValue(4, 0));
			shipReg = GetString(ssShipTo.Sheets[0].GetValue(4, 1));
			shipPC = GetString(ssShipTo.Sheets[0].GetValue(4, 2));
			shipCnt = GetString(ssShipTo.Sheets[0].GetValue(5, 0));
			shipPhone = GetString(ssShipTo.Sheets[0].GetValue(5, 1));

			payCom = GetString(ssBillTo.Sheets[0].GetValue(0, 0));
			payName = GetString(ssBillTo.Sheets[0].GetValue(1, 0));
			payAdd1 = GetString(ssBillTo.Sheets[0].GetValue(2, 0));
			payAdd2 = GetString(ssBillTo.Sheets[0].GetValue(3, 0));
			payCity = GetString(ssBillTo.Sheets[0].GetValue(4, 0));
			payReg = GetString(ssBillTo.Sheets[0].GetValue(4, 1));
			payPC = GetString(ssBillTo.Sheets[0].GetValue(4, 2));
			payCnt = GetString(ssBillTo.Sheets[0].GetValue(5, 0));
			payPhone = GetString(ssBillTo.Sheets[0].GetValue(5, 1));

			// Payment specific fields
			string pmtNum = " ";
			string cardExp = " ";
			string cardName = " ";
			int pmtrows = ssPayment.Sheets[0].RowCount;
			
			// As in SaveNewOrder, the payment sheet's row count decides which payment fields are
			// read; the rest stay a single space.
			if (pmtrows == 4) 
			{
				pmtNum = ssPayment.Sheets[0].GetValue(3, 1) as string;
			} 
			else if (pmtrows == 6) 
			{
				pmtNum = ssPayment.Sheets[0].GetValue(3, 1) as string;
				cardExp = ssPayment.Sheets[0].GetValue(4, 1) as string;
				cardName = ssPayment.Sheets[0].GetValue(5, 1) as string;
			}

			decimal freight = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(2, 2));
			decimal subtotal = Convert.ToDecimal((double) (((object) ssTotal.Sheets[0].GetValue(0, 2))));
			decimal tax = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(1, 2));
			decimal amtpaid = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(4, 2));
			decimal ordertotal = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(3, 2));
			decimal balance = Convert.ToDecimal((object) ssTotal.Sheets[0].GetValue(5, 2));

			// The header is updated first, then the order's stored line items are deleted and the
			// current rows inserted, so an edit replaces its lines instead of adding to them.
			orderline.UpdateOrder(OrderNumber, salesPer, shipMethod, freight, shipCom, shipName, shipAdd1, shipAdd2, shipCity, shipReg, shipPC, shipCnt, shipPhone, payCom, payName, payAdd1, payAdd2, payCity, payReg, payPC, payCnt, payPhone, payMeth, pmtNum, cardExp, cardName, subtotal, ordertotal, amtpaid, balance, tax);
			
			//Delete any existing line items
			orderline.DeleteLineItem(OrderNumber);
			
			//Insert the new line items
			this.SaveLineItems(lineitemcnt, ordernum);
			
			return true;
		}

		/// <summary>
		/// Returns an empty string for null or DBNull, else the value's text.
		/// </summary>
		private string GetString(object obj)
		{
			if (obj == null || obj is DBNull) 
			{
				return string.Empty;
			}
			return obj.ToString();
		}

		/// <summary>
		/// Inserts one line item per product row from row 0 up to lineitemcnt - 1, using the same
		/// column positions as the product sheet.
		/// </summary>
		public void SaveLineItems(int lineitemcnt, int ordernum)
		{
            // Method Public

			//Save the order's inventory details
			
			//Get the class references
			int i;
			
			Orders orderline = new Orders(Config.ConnectionString);
			
			//Loop through all the items
			//There are no errors at this point - faith has been placed in the clean check
			for (i = 0; i <= lineitemcnt - 1; i++) 
			{
				// The item ID is stored as text by the combo, so it is parsed back to an int;
				// non-numeric text throws a FormatException.
				int productid = int.Parse(((object) ssProducts.Sheets[0].GetValue(i, 1)).ToString());
				decimal unitprice = (decimal) ((object) ssProducts.Sheets[0].GetValue(i, 4));
				
                decimal linetotal = (decimal)((double)((object)ssProducts.Sheets[0].GetValue(i, 5)));

				// Quantity goes through the calc engine's double conversion, then is rounded to an
				// int; Math.Round rounds halves to even, so 2.6 gives 3 and 2.5 gives 2.
				int qty = (int) Math.Round(FarPoint.CalcEngine.CalcConvert.ToDouble((object) ssProducts.Sheets[0].GetValue(i, 0)));
				decimal discount;
				
				//If no discount, assume 0
				if ((object) ssProducts.Sheets[0].GetValue(i, 3) == null) 
				{
					// An empty discount cell is saved as 0.
					discount = 0;
				} 
				else 
				{
					discount = (decimal) ((double) FarPoint.CalcEngine.CalcConvert.ToDouble((object) ssProducts.Sheets[0].GetValue(i, 3)));
				}
				
				// The description cell's text is saved with the line, so a typed change to it is
				// stored too.
				orderline.AddLineItem(ordernum, productid, ((object) ssProducts.Sheets[0].GetValue(i, 2)).ToString(), unitprice, linetotal, qty, discount);
	
			}
		}
		
		/// <summary>
		/// Returns a single space for null or empty input, else the text as it is: it goes to the
		/// database as a parameter, so "it's" stays "it's".
		/// </summary>
		public string correctstring(string str)
		{
			
			string sqlstr = null;
			if (string.IsNullOrEmpty(str)) 
			{
				str = " ";
			}
            
			if (str == null) 
			{
				str = " ";
			}
            
			sqlstr = str;
			return sqlstr;
		}
		
		/// <summary>
		/// Returns its input unchanged.
		/// </summary>
		public double correctvalue(double str)
		{
            // Method Public

			double sqlstr = 0;
			sqlstr = str;
			return sqlstr;
		}
		
		/// <summary>
		/// Counts rows from the top while column 1 holds a value, stopping at the first empty item
		/// ID or at the last row, which holds the sums; with rows 0 to 2 filled and row 3 empty it
		/// returns 3.
		/// </summary>
		public int ReturnLineItemCount()
		{
            // Method Private

			int r = 0;
			int maxRow = ssProducts.Sheets[0].RowCount - 1;
			// The & operator evaluates both sides, so the item ID is read even on the row where
			// the limit stops the loop.
			while (ssProducts.Sheets[0].GetValue(r, 1) != null & r < maxRow) 
			{
				r = r + 1;
			}
			
			return r;
		}
		#endregion

		#region Properties and Subs

		/// <summary>
		/// Backed by m_ordernum; read by DisplayOrder, the title text and SaveEditedOrder.
		/// </summary>
		public int OrderNumber
		{
			get
			{
				return m_ordernum;
			}
			set
			{
				m_ordernum = value;
			}
		}
		/// <summary>
		/// Must hold the tab-separated customer record before Load in EnterOrder mode, because
		/// GetCustDetails splits it there.
		/// </summary>
		public string CustomerDetails
		{
            get
            {
                // Method Property

				return m_custdet;
			}
			set
			{
                // Method Property

				m_custdet = value;
			}
		}
		#endregion
	}
	
}
