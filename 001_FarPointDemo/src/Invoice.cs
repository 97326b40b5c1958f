/*
 * Fills a read-only spreadsheet invoice template, laid out once in the designer, and prints it,
 * saves it as a PDF or exports it. Callers write fixed cells through AddShipInfo, AddBillInfo and
 * AddOrderInfo. They call AddOrderDetailsInfo once per line item; each call inserts a sheet row
 * and advances insertionPoint. That counter sets the line-item cell addresses and the freight cell
 * address. The subtotal and total cells hold formulas over the line-item and freight rows.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using FarPoint.Win;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Model;
using System.Diagnostics; 

namespace FarPoint.Demo
{
	public class Invoice : System.Windows.Forms.Form
	{
		/// <summary>
		/// Shared two-decimal currency cell type put on the unit and extended price cells of every
		/// inserted line-item row; the constructor creates it, so it exists before any public Add
		/// method runs.
		/// </summary>
		private CurrencyCellType currency;
		private System.ComponentModel.IContainer components;
		private FarPoint.Win.Spread.FpSpread fpSpread1;
		private FarPoint.Win.Spread.SheetView fpSpread1_Sheet1;
		private System.Windows.Forms.Button btnPrint;
		private System.Windows.Forms.Button btnPrintPdf;
		private System.Windows.Forms.Button btnExportExcel;
		private System.Windows.Forms.Button btnClose;
		/// <summary>
		/// Reused by the PDF button on every click and released in the finalizer rather than in
		/// Dispose.
		/// </summary>
		private SaveFileDialog sfDlg = new SaveFileDialog();
		/// <summary>
		/// Starts at 16 and grows by one per AddOrderDetailsInfo call. GetCellTag uses it as a
		/// 1-based A1 row number, GetSubtotalCell offsets from it, and Rows.Add uses it as a
		/// 0-based index.
		/// </summary>
		private int insertionPoint = 16;
		/// <summary>
		/// GetCellTag maps these to columns A, B, E, F, G and H; ProductName skips C and D because
		/// its cell spans three columns.
		/// </summary>
		internal enum OrderDetailMembers {ProductID, ProductName, Quantity, UnitPrice, Discount, ExtendedPrice};

		public Invoice()
		{
			//
			// Required for Windows Form Designer support
			//
			InitializeComponent();
			InitSpread();
			currency = new CurrencyCellType();
			currency.DecimalPlaces = 2;
		}

		/// <summary>
		/// Makes the sheet a static page: no grid lines or scroll bars, white space beyond the last
		/// cell, and read-only cells.
		/// </summary>
		private void InitSpread()
		{
			// Initialize the overall appearance of the spread.
			fpSpread1.ActiveSheet.HorizontalGridLine= new FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None);
			fpSpread1.ActiveSheet.VerticalGridLine = new FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None);
			fpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			fpSpread1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			fpSpread1.InterfaceRenderer = null;
			fpSpread1.ActiveSheet.GrayAreaBackColor = Color.White;
			fpSpread1.ActiveSheet.OperationMode = OperationMode.ReadOnly;	
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if(components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Destructor
		~Invoice()
		{
			sfDlg.Dispose();
		}
		#endregion

		#region Component Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify 
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Invoice));
			this.fpSpread1 = new FarPoint.Win.Spread.FpSpread();
			this.fpSpread1_Sheet1 = new FarPoint.Win.Spread.SheetView();
			this.btnPrint = new System.Windows.Forms.Button();
			this.btnPrintPdf = new System.Windows.Forms.Button();
			this.btnExportExcel = new System.Windows.Forms.Button();
			this.btnClose = new System.Windows.Forms.Button();
			((System.ComponentModel.ISupportInitialize)(this.fpSpread1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.fpSpread1_Sheet1)).BeginInit();
			this.SuspendLayout();
			// 
			// fpSpread1
			// 
			this.fpSpread1.About = "4.0.2000.2005";
			this.fpSpread1.AccessibleDescription = "fpSpread1, Sheet1, Row 0, Column 0, ";
			this.fpSpread1.AllowCellOverflow = true;
			this.fpSpread1.AllowUserFormulas = true;
			this.fpSpread1.BackColor = System.Drawing.SystemColors.Control;
			this.fpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
			this.fpSpread1.Location = new System.Drawing.Point(15, 57);
			this.fpSpread1.Name = "fpSpread1";
			this.fpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.fpSpread1.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
																					this.fpSpread1_Sheet1});
			this.fpSpread1.Size = new System.Drawing.Size(863, 817);
			this.fpSpread1.TabIndex = 0;
			this.fpSpread1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;

			// 
			// Sheet1
			// 
			this.fpSpread1_Sheet1.Reset();
			this.fpSpread1_Sheet1.SheetName = "Sheet1";
			// Formulas and custom names must be loaded with R1C1 reference style
			this.fpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1;
			this.fpSpread1_Sheet1.ColumnCount = 8;
			this.fpSpread1_Sheet1.RowCount = 25;
			ImageCellType logoCellType1 = new ImageCellType();
			logoCellType1.Style=FarPoint.Win.RenderStyle.Normal;
			logoCellType1.TransparencyColor = System.Drawing.Color.Empty;
			logoCellType1.TransparencyTolerance = 0;
			this.fpSpread1_Sheet1.Cells.Get(0, 0).CellType = logoCellType1;
			this.fpSpread1_Sheet1.Cells.Get(0, 0).ColumnSpan = 2;
			this.fpSpread1_Sheet1.Cells.Get(0, 0).Value = ((object)(resources.GetObject("resource.Value")));
			this.fpSpread1_Sheet1.Cells.Get(0, 2).Font = new System.Drawing.Font("Tahoma", 16F, System.Drawing.FontStyle.Italic);
			this.fpSpread1_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(0, 2).Value = "OrderSystem";
			this.fpSpread1_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(0, 7).Font = new System.Drawing.Font("Tahoma", 18F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(0, 7).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(0, 7).Value = "INVOICE";
			this.fpSpread1_Sheet1.Cells.Get(1, 0).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy, 4), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
			this.fpSpread1_Sheet1.Cells.Get(1, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy, 4), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
			this.fpSpread1_Sheet1.Cells.Get(1, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy, 4), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
			this.fpSpread1_Sheet1.Cells.Get(1, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy, 4), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
			this.fpSpread1_Sheet1.Cells.Get(1, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy, 4), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
			this.fpSpread1_Sheet1.Cells.Get(1, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy, 4), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
			this.fpSpread1_Sheet1.Cells.Get(1, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy, 4), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
			this.fpSpread1_Sheet1.Cells.Get(1, 7).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy, 4), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None));
			this.fpSpread1_Sheet1.Cells.Get(1, 7).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(1, 7).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(1, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			TextCellType textCellType1 = new TextCellType();
			textCellType1.Multiline = true;
			this.fpSpread1_Sheet1.Cells.Get(2, 0).CellType = textCellType1;
			this.fpSpread1_Sheet1.Cells.Get(2, 0).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Italic);
			this.fpSpread1_Sheet1.Cells.Get(2, 0).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(2, 0).Value = "1 Sample Road, Exampleton WA 00000\r\nPhone: 1-000-555-0100 Fax: 1-000-555-0101";
			this.fpSpread1_Sheet1.Cells.Get(2, 6).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(2, 6).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
			this.fpSpread1_Sheet1.Cells.Get(2, 6).Value = "Date:";
			this.fpSpread1_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			FarPoint.Win.Spread.CellType.DateTimeCellType DateTimeCellType1 = new FarPoint.Win.Spread.CellType.DateTimeCellType();
			DateTimeCellType1.AutoFillAutoCompleteCustomSource = false;
			DateTimeCellType1.Calendar = ((System.Globalization.Calendar)(resources.GetObject("dateTimeCellType1.Calendar")));
			DateTimeCellType1.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText;
			DateTimeCellType1.DateDefault = new System.DateTime(2007, 11, 2, 0, 0, 0, 0);
			DateTimeCellType1.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined;
			DateTimeCellType1.TimeDefault = new System.DateTime(2007, 11, 2, 0, 0, 0, 0);
			DateTimeCellType1.UserDefinedFormat = "dd-MMM-yyyy";
			this.fpSpread1_Sheet1.Cells.Get(2, 7).CellType = DateTimeCellType1;
			this.fpSpread1_Sheet1.Cells.Get(2, 7).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(2, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
			this.fpSpread1_Sheet1.Cells.Get(2, 7).Value = new System.DateTime(2007, 11, 2, 0, 0, 0, 0);
			this.fpSpread1_Sheet1.Cells.Get(2, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(4, 0).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(4, 0).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
			this.fpSpread1_Sheet1.Cells.Get(4, 0).Value = "Ship To:";
			this.fpSpread1_Sheet1.Cells.Get(4, 1).ColumnSpan = 2;
			this.fpSpread1_Sheet1.Cells.Get(4, 1).Tag = "";
			this.fpSpread1_Sheet1.Cells.Get(4, 1).TextIndent = 16;
			this.fpSpread1_Sheet1.Cells.Get(4, 1).Value = "Name";
			this.fpSpread1_Sheet1.Cells.Get(4, 5).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(4, 5).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right;
			this.fpSpread1_Sheet1.Cells.Get(4, 5).Value = "Bill To:";
			this.fpSpread1_Sheet1.Cells.Get(4, 6).TextIndent = 16;
			this.fpSpread1_Sheet1.Cells.Get(4, 6).Value = "Name";
			this.fpSpread1_Sheet1.Cells.Get(5, 1).Tag = "1";
			this.fpSpread1_Sheet1.Cells.Get(5, 1).TextIndent = 16;
			this.fpSpread1_Sheet1.Cells.Get(5, 1).Value = "Address";
			this.fpSpread1_Sheet1.Cells.Get(5, 6).TextIndent = 16;
			this.fpSpread1_Sheet1.Cells.Get(5, 6).Value = "Address";
			this.fpSpread1_Sheet1.Cells.Get(6, 1).ColumnSpan = 2;
			this.fpSpread1_Sheet1.Cells.Get(6, 1).TextIndent = 16;
			this.fpSpread1_Sheet1.Cells.Get(6, 1).Value = "City";
			this.fpSpread1_Sheet1.Cells.Get(6, 6).TextIndent = 16;
			this.fpSpread1_Sheet1.Cells.Get(6, 6).Value = "City";
			this.fpSpread1_Sheet1.Cells.Get(7, 1).TextIndent = 16;
			this.fpSpread1_Sheet1.Cells.Get(7, 1).Value = "Country";
			this.fpSpread1_Sheet1.Cells.Get(7, 6).TextIndent = 16;
			this.fpSpread1_Sheet1.Cells.Get(7, 6).Value = "Country";
			this.fpSpread1_Sheet1.Cells.Get(10, 0).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(10, 0).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(10, 0).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(10, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 0).Value = "Order ID:";
			this.fpSpread1_Sheet1.Cells.Get(10, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 1).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(10, 1).ColumnSpan = 2;
			this.fpSpread1_Sheet1.Cells.Get(10, 1).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(10, 1).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(10, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 1).Value = "Customer ID:";
			this.fpSpread1_Sheet1.Cells.Get(10, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 2).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(10, 2).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(10, 2).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(10, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 3).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(10, 3).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(10, 3).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(10, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 3).Value = "Salesperson:";
			this.fpSpread1_Sheet1.Cells.Get(10, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 4).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(10, 4).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(10, 4).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(10, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 4).Value = "Order Date:";
			this.fpSpread1_Sheet1.Cells.Get(10, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 5).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(10, 5).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(10, 5).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(10, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 5).Value = "Required Date:";
			this.fpSpread1_Sheet1.Cells.Get(10, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 6).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(10, 6).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(10, 6).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(10, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 6).Value = "Shipped Date:";
			this.fpSpread1_Sheet1.Cells.Get(10, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 7).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(10, 7).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(10, 7).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(10, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(10, 7).Value = "Ship Via:";
			this.fpSpread1_Sheet1.Cells.Get(10, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(11, 0).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(11, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(11, 1).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(11, 1).ColumnSpan = 2;
			this.fpSpread1_Sheet1.Cells.Get(11, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(11, 2).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(11, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(11, 3).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(11, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(11, 4).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(11, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(11, 5).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(11, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(11, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Navy), 
				new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(11, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(11, 7).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(11, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(14, 0).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(14, 0).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(14, 0).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(14, 0).Value = "Product ID:";
			this.fpSpread1_Sheet1.Cells.Get(14, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 1).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(14, 1).ColumnSpan = 3;
			this.fpSpread1_Sheet1.Cells.Get(14, 1).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(14, 1).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(14, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 1).Value = "Product Name:";
			this.fpSpread1_Sheet1.Cells.Get(14, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 2).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(14, 2).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(14, 2).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(14, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 3).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(14, 3).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(14, 3).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(14, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 3).Value = "Salesperson:";
			this.fpSpread1_Sheet1.Cells.Get(14, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 4).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(14, 4).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(14, 4).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(14, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 4).Value = "Quantity:";
			this.fpSpread1_Sheet1.Cells.Get(14, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 5).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(14, 5).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(14, 5).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(14, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 5).Value = "Unit Price:";
			this.fpSpread1_Sheet1.Cells.Get(14, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 6).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(14, 6).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(14, 6).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(14, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 6).Value = "Discount:";
			this.fpSpread1_Sheet1.Cells.Get(14, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 7).BackColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(14, 7).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(14, 7).ForeColor = System.Drawing.Color.White;
			this.fpSpread1_Sheet1.Cells.Get(14, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(14, 7).Value = "Extended Price:";
			this.fpSpread1_Sheet1.Cells.Get(14, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center;
			this.fpSpread1_Sheet1.Cells.Get(15, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(15, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(15, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(15, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(15, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(15, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			this.fpSpread1_Sheet1.Cells.Get(15, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType1 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType1.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(15, 7).CellType = CurrencyCellType1;
			this.fpSpread1_Sheet1.Cells.Get(15, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left;
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType2 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType2.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(16, 7).CellType = CurrencyCellType2;
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType3 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType3.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(17, 7).CellType = CurrencyCellType3;
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType4 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType4.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(18, 7).CellType = CurrencyCellType4;
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType5 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType5.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(19, 7).CellType = CurrencyCellType5;
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType6 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType6.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(20, 7).CellType = CurrencyCellType6;
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType7 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType7.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(21, 7).CellType = CurrencyCellType7;
			this.fpSpread1_Sheet1.Cells.Get(22, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide((FarPoint.Win.ComplexBorderSideStyle)6, System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(22, 6).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(22, 6).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(22, 6).Value = "Subtotal:";
			this.fpSpread1_Sheet1.Cells.Get(22, 7).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide((FarPoint.Win.ComplexBorderSideStyle)6, System.Drawing.Color.Navy));
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType8 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType8.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(22, 7).CellType = CurrencyCellType8;
			this.fpSpread1_Sheet1.Cells.Get(22, 7).Formula = "SUM(R[-7]C:R[-1]C)";
			this.fpSpread1_Sheet1.Cells.Get(22, 7).Value = 0;
			this.fpSpread1_Sheet1.Cells.Get(23, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide((FarPoint.Win.ComplexBorderSideStyle)6, System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(23, 6).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(23, 6).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(23, 6).Value = "Freight:";
			this.fpSpread1_Sheet1.Cells.Get(23, 7).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide((FarPoint.Win.ComplexBorderSideStyle)6, System.Drawing.Color.Navy));
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType9 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType9.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(23, 7).CellType = CurrencyCellType9;
			this.fpSpread1_Sheet1.Cells.Get(23, 7).Value = new decimal(new int[] {
																					 0,
																					 0,
																					 0,
																					 65536});
			this.fpSpread1_Sheet1.Cells.Get(24, 6).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide((FarPoint.Win.ComplexBorderSideStyle)6, System.Drawing.Color.Navy));
			this.fpSpread1_Sheet1.Cells.Get(24, 6).Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
			this.fpSpread1_Sheet1.Cells.Get(24, 6).ForeColor = System.Drawing.Color.Navy;
			this.fpSpread1_Sheet1.Cells.Get(24, 6).Value = "Total:";
			this.fpSpread1_Sheet1.Cells.Get(24, 7).Border = new FarPoint.Win.ComplexBorder(new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), new FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), 
				new FarPoint.Win.ComplexBorderSide((FarPoint.Win.ComplexBorderSideStyle)6, System.Drawing.Color.Navy));
			FarPoint.Win.Spread.CellType.CurrencyCellType CurrencyCellType10 = new FarPoint.Win.Spread.CellType.CurrencyCellType();
			CurrencyCellType10.AutoFillAutoCompleteCustomSource = false;
			this.fpSpread1_Sheet1.Cells.Get(24, 7).CellType = CurrencyCellType10;
			this.fpSpread1_Sheet1.Cells.Get(24, 7).Formula = "SUM(R[-2]C:R[-1]C)";
			this.fpSpread1_Sheet1.Cells.Get(24, 7).Value = 0;
			this.fpSpread1_Sheet1.ColumnHeader.AutoText = FarPoint.Win.Spread.HeaderAutoText.Blank;
			this.fpSpread1_Sheet1.ColumnHeader.Visible = false;
			this.fpSpread1_Sheet1.Columns.Get(0).Width = 77F;
			this.fpSpread1_Sheet1.Columns.Get(1).Width = 23F;
			this.fpSpread1_Sheet1.Columns.Get(2).Width = 78F;
			this.fpSpread1_Sheet1.Columns.Get(3).Width = 136F;
			this.fpSpread1_Sheet1.Columns.Get(4).Width = 79F;
			this.fpSpread1_Sheet1.Columns.Get(5).Width = 118F;
			this.fpSpread1_Sheet1.Columns.Get(6).Width = 112F;
			this.fpSpread1_Sheet1.Columns.Get(7).Width = 127F;
			this.fpSpread1_Sheet1.HorizontalGridLine = new FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None);
			this.fpSpread1_Sheet1.PrintInfo.PdfFileName = "0";
			this.fpSpread1_Sheet1.PrintInfo.Preview = true;
			this.fpSpread1_Sheet1.PrintInfo.ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Hide;
			this.fpSpread1_Sheet1.PrintInfo.ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Hide;
			this.fpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = false;
			this.fpSpread1_Sheet1.RowHeader.Visible = false;
			this.fpSpread1_Sheet1.Rows.Get(0).Height = 98F;
			this.fpSpread1_Sheet1.Rows.Get(1).Height = 16F;
			this.fpSpread1_Sheet1.Rows.Get(2).Height = 33F;
			this.fpSpread1_Sheet1.Rows.Get(10).Height = 30F;
			this.fpSpread1_Sheet1.Rows.Get(14).Height = 30F;
			this.fpSpread1_Sheet1.VerticalGridLine = new FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None);
			this.fpSpread1_Sheet1.VisualStyles = FarPoint.Win.VisualStyles.Off;
			// Restore default reference style
			this.fpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1;
			// 
			// btnPrint
			// 
			this.btnPrint.Location = new System.Drawing.Point(15, 15);
			this.btnPrint.Name = "btnPrint";
			this.btnPrint.Size = new System.Drawing.Size(138, 26);
			this.btnPrint.TabIndex = 1;
			this.btnPrint.Text = "Print";
			this.btnPrint.UseVisualStyleBackColor = true;
			this.btnPrint.Click += new System.EventHandler(this.btnPrint_Click);
			// 
			// btnPrintPdf
			// 
			this.btnPrintPdf.Location = new System.Drawing.Point(160, 15);
			this.btnPrintPdf.Name = "btnPrintPdf";
			this.btnPrintPdf.Size = new System.Drawing.Size(138, 26);
			this.btnPrintPdf.TabIndex = 1;
			this.btnPrintPdf.Text = "PrintPDF";
			this.btnPrintPdf.UseVisualStyleBackColor = true;
			this.btnPrintPdf.Click += new System.EventHandler(this.btnPrintPdf_Click);
			// 
			// btnExportExcel
			// 
			this.btnExportExcel.Location = new System.Drawing.Point(305, 15);
			this.btnExportExcel.Name = "btnExportExcel";
			this.btnExportExcel.Size = new System.Drawing.Size(138, 26);
			this.btnExportExcel.TabIndex = 1;
			this.btnExportExcel.Text = "Export to Excel";
			this.btnExportExcel.UseVisualStyleBackColor = true;
			this.btnExportExcel.Click += new System.EventHandler(this.btnExportExcel_Click);
			// 
			// btnClose
			// 
			this.btnClose.Location = new System.Drawing.Point(793, 15);
			this.btnClose.Name = "btnClose";
			this.btnClose.Size = new System.Drawing.Size(86, 26);
			this.btnClose.TabIndex = 2;
			this.btnClose.Text = "Close";
			this.btnClose.UseVisualStyleBackColor = true;
			this.btnClose.Click += new System.EventHandler(this.btnClose_Click);
			// 
			// Invoice
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 16F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(895, 913);
			this.Controls.Add(this.btnClose);
			this.Controls.Add(this.btnExportExcel);
			this.Controls.Add(this.btnPrintPdf);
			this.Controls.Add(this.btnPrint);
			this.Controls.Add(this.fpSpread1);
			this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
			this.Name = "Invoice";
			this.Text = "Print Invoice";
			((System.ComponentModel.ISupportInitialize)(this.fpSpread1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.fpSpread1_Sheet1)).EndInit();
			this.ResumeLayout(false);

		}
		#endregion

		public void AddShipInfo(string shipName, string shipAddress, string shipCity, string shipCountry)
		{
			// Indexes are zero-based, so [4,1] is B5, the "Name" placeholder beside "Ship To:";
			// rows 4 to 7 hold name, address, city and country.
			this.fpSpread1.ActiveSheet.Cells[4,1].Text = shipName;
			this.fpSpread1.ActiveSheet.Cells[5,1].Text = shipAddress;
			this.fpSpread1.ActiveSheet.Cells[6,1].Text = shipCity;
			this.fpSpread1.ActiveSheet.Cells[7,1].Text = shipCountry;
		}

		public void AddBillInfo(string billName, string billAddress, string billCity, string billCountry)
		{
			// G5 to G8 are the same rows as the ship-to block, in the column beside "Bill To:".
			this.fpSpread1.ActiveSheet.Cells["G5"].Text = billName;
			this.fpSpread1.ActiveSheet.Cells["G6"].Text = billAddress;
			this.fpSpread1.ActiveSheet.Cells["G7"].Text = billCity;
			this.fpSpread1.ActiveSheet.Cells["G8"].Text = billCountry;
		}

		private void btnClose_Click(object sender, System.EventArgs e)
		{
			this.Close();
		}

		public void AddOrderInfo(int orderID,string customerID,string salesPerson,DateTime orderDate,
			DateTime requiredDate,DateTime shippedDate,string shipVia,decimal freight)
		{
			// Row 12 is the value row below the navy order header; B12 spans two columns, so the
			// salesperson goes in D12.
			// H3 beside "Date:" is the invoice's date.
			fpSpread1.ActiveSheet.Cells["H3"].Value = DateTime.Today;
			fpSpread1.ActiveSheet.Cells["A12"].Value = orderID;
			fpSpread1.ActiveSheet.Cells["B12"].Value = customerID;
			fpSpread1.ActiveSheet.Cells["D12"].Value = salesPerson;
			// Dates are stored as short-date text in the current culture, not as DateTime values.
			fpSpread1.ActiveSheet.Cells["E12"].Value = orderDate.ToShortDateString();
			fpSpread1.ActiveSheet.Cells["F12"].Value = requiredDate.ToShortDateString();
			fpSpread1.ActiveSheet.Cells["G12"].Value = shippedDate.ToShortDateString();
			fpSpread1.ActiveSheet.Cells["H12"].Value = shipVia;
			fpSpread1.ActiveSheet.Cells[GetSubtotalCell()].Value = freight;
		}

		private string GetSubtotalCell()
		{
			int cellIndex;
			// In the starting layout 24 + 16 - 16 = 24 gives H24, the cell beside "Freight:"
			// (0-based row 23). After three line items insertionPoint is 19 and the result is H27,
			// because each inserted row pushed that row down one.
			cellIndex = (24 + insertionPoint) - 16;
			return "H"+cellIndex.ToString();
		}

		public void AddOrderDetailsInfo(int productID,string productName,
			double quantity,double unitPrice,string discount,double extendedPrice)
		{
			// Inserts at 0-based index insertionPoint, one row below the row that GetCellTag's A1
			// addresses write to (0-based insertionPoint - 1); the subtotal, freight and total
			// rows shift down by one.
			this.fpSpread1.ActiveSheet.Rows.Add(this.insertionPoint,1);

			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.ExtendedPrice)].CellType = currency;
			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.UnitPrice)].CellType = currency;
			fpSpread1.ActiveSheet.Rows[insertionPoint].HorizontalAlignment = CellHorizontalAlignment.Left;

			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.ProductID)].Value = productID;
			// Spans B to D to match the header's "Product Name:" span.
			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.ProductName)].ColumnSpan = 3;
			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.ProductName)].Value = productName;
			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.Quantity)].Value = quantity;
			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.UnitPrice)].Value = unitPrice;
			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.Discount)].Value = discount;
			fpSpread1.ActiveSheet.Cells[GetCellTag(OrderDetailMembers.ExtendedPrice)].Value = extendedPrice;
			
			// Moves the next item and the freight address one row down.
			insertionPoint++;
		}

		private string GetCellTag(OrderDetailMembers memberType)
		{
			switch(memberType)
			{
				case OrderDetailMembers.ProductID:
					return "A"+insertionPoint.ToString();
				case OrderDetailMembers.ProductName:
					return "B"+insertionPoint.ToString();
				case OrderDetailMembers.Quantity:
					return "E"+insertionPoint.ToString();
				case OrderDetailMembers.UnitPrice:
					return "F"+insertionPoint.ToString();
				case OrderDetailMembers.Discount:
					return "G"+insertionPoint.ToString();
				case OrderDetailMembers.ExtendedPrice:
					return "H"+insertionPoint.ToString();
				default:
					// Reached only for a value outside the enum.
					return string.Empty;
			}
		}

		private void btnExportExcel_Click(object sender, System.EventArgs e)
		{
			SaveFileDialog saveFileDialog1 = new SaveFileDialog();
			saveFileDialog1.Filter = "excel files (*.xls)|*.xls";
			saveFileDialog1.FilterIndex = 2;
			saveFileDialog1.RestoreDirectory = true;
			if (saveFileDialog1.ShowDialog() == DialogResult.OK)
			{
				string fileName = saveFileDialog1.FileName;
				// Writes the whole workbook to the chosen path with no extra save flags.
				fpSpread1.SaveExcel(fileName, FarPoint.Excel.ExcelSaveFlags.NoFlagsSet);
			}
			saveFileDialog1.Dispose();
		}

		private void btnPrint_Click(object sender, System.EventArgs e)
		{
			// A fresh PrintInfo replaces the designer's and any left by the PDF button, so
			// PrintToPdf and the PDF file name do not carry over; Preview false sends the sheet
			// straight to the printer.
			PrintInfo pInfo = new PrintInfo();
			pInfo.ShowColumnHeader = PrintHeader.Hide;
			pInfo.ShowRowHeader = PrintHeader.Hide;
			pInfo.Preview = false;
			pInfo.Centering = Centering.Horizontal;
			pInfo.ShowBorder = false;
			pInfo.Margin.Top = 30;
			this.fpSpread1.ActiveSheet.PrintInfo = pInfo;
			this.fpSpread1.PrintSheet(0);
		}

		private void btnPrintPdf_Click(object sender, System.EventArgs e)
		{
			sfDlg.Filter = "PDF Files | *.pdf";
			sfDlg.FileName = @"invoice.pdf";
			if (sfDlg.ShowDialog() == DialogResult.OK)
			{
				// Same page settings as the Print button, plus PDF output to the chosen file.
				PrintInfo pInfo = new PrintInfo();
				pInfo.ShowColumnHeader = PrintHeader.Hide;
				pInfo.ShowRowHeader = PrintHeader.Hide;
				pInfo.PrintToPdf = true;
				pInfo.Centering = Centering.Horizontal;
				pInfo.ShowBorder = false;
				pInfo.Margin.Top = 30;
				pInfo.PdfFileName = this.sfDlg.FileName;
				this.fpSpread1.ActiveSheet.PrintInfo = pInfo;
				this.fpSpread1.PrintSheet(0);

				try
				{
					Process pReader;
					pReader = new Process();
					pReader.StartInfo.FileName = sfDlg.FileName;
					pReader.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal;
					pReader.Start();
				}
				catch
				{
				}				
			}	
		}
	}
}
