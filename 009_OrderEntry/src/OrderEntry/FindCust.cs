/*
 * Lets staff fill in a small criteria grid, turns the filled cells into a SQL query against
 * Customers or Orders based on objFrm.OrderAction, shows the matches in a second grid, and on
 * double-click opens the matching order or customer form inside objFrm.panel3. The Load handler
 * builds the titles (InitText) and the criteria grid (InitSpreads) from the current OrderAction,
 * so that value must be set on objFrm before the form loads. Find commits the cell being edited
 * and then calls ListCustomers. ListCustomers calls BuildQuery, which calls GetSearchField once
 * per criteria cell. ShowNextForm replaces the panel's contents with the next form and then
 * disposes this one.
 */
using System;
using valmeNia;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using System.Data;
using System.Drawing;
using OrderEntry.fpOrderEntry;

namespace OrderEntry
{
	
	/// <summary>
	/// Search form hosted by the main fpOrderEntry window; objFrm is the only shared state, read
	/// for OrderAction and panel3 and written for CustomerID and OrderAction.
	/// </summary>
	public class FindCust : System.Windows.Forms.Form
	{
			
		private OrderEntry.fpOrderEntry.fpOrderEntry objFrm;

        BurgandyGradientHeader BurgandyGradientHeader = new BurgandyGradientHeader();
        /// <summary>
        /// Cell type used to draw the spanned "Enter Search Criteria" column header in InitSpreads.
        /// </summary>
        GreenGradientHeader GreenGradientHeader = new GreenGradientHeader();
        /// <summary>
        /// Width factor from the last ScaleControl call; InitSpreads divides the criteria column
        /// widths by it, and it stays 1.0 if no scaling happens.
        /// </summary>
        float dpiScale = 1.0f;
		
        /// <summary>
        /// Keeps the host window so OrderAction, panel3 and CustomerID can be used later, and
        /// copies the host's background colour.
        /// </summary>
        public FindCust(OrderEntry.fpOrderEntry.fpOrderEntry objfrm)
        {
            InitializeComponent();
            //Added for font dpi problem
            this.Load +=new EventHandler(Form1_Load);

            objFrm = objfrm;
            this.BackColor = objfrm.fmrBackColor;
        }

        /// <summary>
        /// Sets up the controls and the Load handler but leaves objFrm unset.
        /// </summary>
        public FindCust()
        {
            InitializeComponent();
            //Added for font dpi problem
            this.Load +=new EventHandler(Form1_Load);
        }
		
        protected override void Dispose(bool disposing)
        {
            if (disposing) {
                if (components != null) {
                    components.Dispose();
                }
            }
            base.Dispose(disposing);
        }
		
        //Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;
		
        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]private void InitializeComponent()
        {
            System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(FindCust));
            this.ssCust = new FarPoint.Win.Spread.FpSpread();
            this.ssCust_Sheet1 = new FarPoint.Win.Spread.SheetView();
            this.btnFind = new System.Windows.Forms.Button();
            this.ssSearch_Sheet1 = new FarPoint.Win.Spread.SheetView();
            this.ssSearch = new FarPoint.Win.Spread.FpSpread();
            this.btnAddCust = new System.Windows.Forms.Button();
            this.Label1 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)(this.ssCust)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssCust_Sheet1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssSearch_Sheet1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssSearch)).BeginInit();
            this.SuspendLayout();
            // 
            // ssCust
            // 
            this.ssCust.About = "BETA";
            this.ssCust.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
            this.ssCust.Location = new System.Drawing.Point(16, 250);
            this.ssCust.Name = "ssCust";
            this.ssCust.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] { this.ssCust_Sheet1 });
            this.ssCust.Size = new System.Drawing.Size(528, 162);
            this.ssCust.TabIndex = 0;
            this.ssCust.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.None;
            this.ssCust.CellDoubleClick += new FarPoint.Win.Spread.CellClickEventHandler(this.ssCust_CellDoubleClick);
            // 
            // ssCust_Sheet1
            // 
            this.ssCust_Sheet1.Reset();
            this.ssCust_Sheet1.SheetName = "Sheet1";
            // 
            // btnFind
            // 
            this.btnFind.BackColor = System.Drawing.SystemColors.Control;
            this.btnFind.BackgroundImage = (System.Drawing.Image)resources.GetObject("btnFind.BackgroundImage");
            this.btnFind.Location = new System.Drawing.Point(480, 40);
            this.btnFind.Name = "btnFind";
            this.btnFind.Size = new System.Drawing.Size(93, 30);
            this.btnFind.TabIndex = 1;
            this.btnFind.Text = "Find Customer";
            this.btnFind.Click += new System.EventHandler(this.btnFind_Click);
            // 
            // ssSearch_Sheet1
            // 
            this.ssSearch_Sheet1.Reset();
            this.ssSearch_Sheet1.SheetName = "Sheet1";
            // 
            // ssSearch
            // 
            this.ssSearch.About = "BETA";
            this.ssSearch.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
            this.ssSearch.Location = new System.Drawing.Point(24, 40);
            this.ssSearch.Name = "ssSearch";
            this.ssSearch.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] { this.ssSearch_Sheet1 });
            this.ssSearch.Size = new System.Drawing.Size(405, 140);
            this.ssSearch.TabIndex = 2;
            this.ssSearch.SpreadScaleMode = FarPoint.Win.Spread.ScaleMode.None;
            // 
            // btnAddCust
            // 
            this.btnAddCust.BackColor = System.Drawing.SystemColors.Control;
            this.btnAddCust.BackgroundImage = (System.Drawing.Image)resources.GetObject("btnAddCust.BackgroundImage");
            this.btnAddCust.Location = new System.Drawing.Point(480, 88);
            this.btnAddCust.Name = "btnAddCust";
            this.btnAddCust.Size = new System.Drawing.Size(93, 30);
            this.btnAddCust.TabIndex = 4;
            this.btnAddCust.Text = "Add Customer";
            this.btnAddCust.Click += new System.EventHandler(this.btnAddCust_Click);
            // 
            // Label1
            // 
            this.Label1.Font = new System.Drawing.Font("Papyrus", 11, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
            this.Label1.Location = new System.Drawing.Point(24, 8);
            this.Label1.Name = "Label1";
            this.Label1.AutoSize = true;
            this.Label1.TabIndex = 5;
            this.Label1.Text = "Label1";
            // 
            // Label2
            // 
            this.Label2.Font = new System.Drawing.Font("Papyrus", 11);
            this.Label2.Location = new System.Drawing.Point(24, 210);
            this.Label2.Name = "Label2";
            this.Label2.AutoSize = true;
            this.Label2.TabIndex = 6;
            this.Label2.Text = "Label2";
            //Added for font dpi problem
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            //
            this.ClientSize = new System.Drawing.Size(604, 369);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.btnAddCust);
            this.Controls.Add(this.ssSearch);
            this.Controls.Add(this.btnFind);
            this.Controls.Add(this.ssCust);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
            this.Name = "FindCust";
            this.Text = "Find Customer";
            ((System.ComponentModel.ISupportInitialize)(this.ssCust)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssCust_Sheet1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssSearch_Sheet1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ssSearch)).EndInit();
            this.ResumeLayout(false);
		}
					
        //Required by the Windows Form Designer
		internal FarPoint.Win.Spread.SheetView ssSearch_Sheet1;
		internal FarPoint.Win.Spread.FpSpread ssSearch;
        internal FarPoint.Win.Spread.FpSpread ssCust;
        internal FarPoint.Win.Spread.SheetView ssCust_Sheet1;
        internal System.Windows.Forms.Button btnFind;
        internal System.Windows.Forms.Button btnAddCust;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.Label Label2;

        /// <summary>
        /// Converts the form font from points to pixels at 96 per inch, so 8.25 pt becomes 8.25 *
        /// 96 / 72 = 11 px, then builds the mode-specific titles and the criteria grid. The results
        /// label and grid start hidden until a search returns rows.
        /// </summary>
        private void Form1_Load(System.Object sender, System.EventArgs e)
        {
            //Added for font dpi problem
            this.Font = new System.Drawing.Font(this.Font.FontFamily, (this.Font.Size * 96/72), System.Drawing.GraphicsUnit.Pixel);
            //
            
            InitText();
            InitSpreads();
            Label1.Text = "Enter your search criteria below then press the Find button to begin your search.";
            Label2.Text = "The following matches were found. Select by double-clicking on the desired item.";

            Label2.Visible = false;
            ssCust.Visible = false;
        }

        /// <summary>
        /// Runs the query from BuildQuery and binds the rows to ssCust. Both result controls are
        /// hidden first, so a search with no matches keeps the old results out of view instead of
        /// showing stale rows.
        /// </summary>
        public void ListCustomers()
        {
            Label2.Visible = false;
            ssCust.Visible = false;
            Customers cust = new Customers(Config.ConnectionString);
            DataTable dt;
            string sQry = BuildQuery();
            dt = cust.fpRunQuery(sQry);
            if (dt.Rows.Count == 0) {
                MessageBox.Show("The searched item was not found. You can add a new Customer by clicking on the 'Add Customer' button.", "Search Results", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                return;
            }
            this.ssCust.DataSource = dt;
            
            // Applies a built-in Spread skin, chosen by its index in DefaultSkins, to the bound
            // sheet; it runs after binding so it styles the newly created columns.
            FarPoint.Win.Spread.DefaultSkins.GetAt(13).Apply(ssCust.Sheets[0]);
            
            if (objFrm.OrderAction == OrderEntry.fpOrderEntry.fpOrderEntry.enumSearchType.EnterOrder) {
                // hide some fields for order entry find
                this.ssCust.Sheets[0].Columns[0].Visible = false;
                // Column indexes follow the Customers table's column order from "select *". Column
                // 0 is hidden but still holds its value, which ShowNextForm reads with GetValue.
                this.ssCust.Sheets[0].Columns[3].Visible = false;
                this.ssCust.Sheets[0].Columns[4].Visible = false;
                this.ssCust.Sheets[0].Columns[6].Visible = false;
                this.ssCust.Sheets[0].Columns[7].Visible = false;
                this.ssCust.Sheets[0].Columns[10].Visible = false;
                // Sizes column 1 to fit its widest content.
                this.ssCust.Sheets[0].Columns[1].Width = ssCust.Sheets[0].GetPreferredColumnWidth(1);
            }
            
            this.Label2.Visible = true;
            this.ssCust.Visible = true;
        }
		
        /// <summary>
        /// Opens the next form for the active row according to OrderAction. Every branch clears
        /// objFrm.panel3 and hosts the new form there as a borderless, docked child, then shows it.
        /// TopLevel must be false before a Form can be parented to a control. This search form is
        /// disposed at the end.
        /// </summary>
        public void ShowNextForm()
        {
            int row = 0;
            row = ssCust.Sheets[0].ActiveRow.Index;
            
            //Always make them pick row except if they're adding a customer
            if (objFrm.OrderAction != fpOrderEntry.fpOrderEntry.enumSearchType.AddCust) {
                // Column 0 holds the key (customer or order ID); a null there means no bound row
                // is active, so nothing is opened.
                if (ssCust.Sheets[0].GetValue(row, 0) == null) {
                    MessageBox.Show("You did not select an item. Please select an item from the lower grid.", "Select Item", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                    return;
                }
            }
            
            if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EnterOrder) {
                string cd = null;
                // Copies the row's cells as clip text, starting at column 0 and passing -1 as the
                // column count; newlines are removed so CustomerDetails gets a single line.
                cd = ssCust.Sheets[0].GetClip(row, 0, 1, -1);
                cd = cd.Replace("\n", "");
                enterorder enterorderform = new enterorder(this.ParentForm as OrderEntry.fpOrderEntry.fpOrderEntry);
                enterorderform.CustomerDetails = cd;
                enterorderform.TopLevel = false;
                objFrm.panel3.Controls.Clear();
                
                enterorderform.Parent = objFrm.panel3;
                enterorderform.Dock = DockStyle.Fill;
                enterorderform.FormBorderStyle = FormBorderStyle.None;
                enterorderform.Show();
            } else if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.FindOrder) {
                enterorder enterorderform = new enterorder(this.ParentForm as OrderEntry.fpOrderEntry.fpOrderEntry);
                // The order ID in column 0 is unboxed straight to int, so the bound column must
                // hold Int32 values.
                enterorderform.OrderNumber = (int)ssCust.Sheets[0].GetValue(row, 0);
                enterorderform.TopLevel = false;
                objFrm.panel3.Controls.Clear();
                
                enterorderform.Parent = objFrm.panel3;
                enterorderform.Dock = DockStyle.Fill;
                enterorderform.FormBorderStyle = FormBorderStyle.None;
                enterorderform.Show();
            } else if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EditOrder) {
                enterorder enterorderform = new enterorder(this.ParentForm as OrderEntry.fpOrderEntry.fpOrderEntry);
                enterorderform.OrderNumber = (int)ssCust.Sheets[0].GetValue(row, 0);
                enterorderform.TopLevel = false;
                objFrm.panel3.Controls.Clear();
                
                enterorderform.Parent = objFrm.panel3;
                enterorderform.Dock = DockStyle.Fill;
                enterorderform.FormBorderStyle = FormBorderStyle.None;
                enterorderform.Show();
            } else if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EditCust) {
                
                int id = 0;
                if (ssCust.Sheets[0].GetValue(row, 0) != null) {
                    id = (int)ssCust.Sheets[0].GetValue(row, 0);
                } else {
                    id = -1;
                }
                
                //display customer form
                objFrm.CustomerID = id;
                // CustomerID is written to objFrm before custaddedit is constructed.
                custaddedit custaddeditform = new custaddedit(this.ParentForm as OrderEntry.fpOrderEntry.fpOrderEntry);
                custaddeditform.TopLevel = false;
                objFrm.panel3.Controls.Clear();
                
                custaddeditform.Parent = objFrm.panel3;
                custaddeditform.Dock = DockStyle.Fill;
                custaddeditform.FormBorderStyle = FormBorderStyle.None;
                custaddeditform.Show();
            } else if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.AddCust) {
                
                //no customer selected for a new one
                objFrm.CustomerID = -1;
                // Same hosting steps as the edit branch, with CustomerID set to -1.
                custaddedit custaddeditform = new custaddedit(this.ParentForm as OrderEntry.fpOrderEntry.fpOrderEntry);
                custaddeditform.TopLevel = false;
                objFrm.panel3.Controls.Clear();
                
                custaddeditform.Parent = objFrm.panel3;
                custaddeditform.Dock = DockStyle.Fill;
                custaddeditform.FormBorderStyle = FormBorderStyle.None;
                custaddeditform.Show();
            }
            // Disposes this search form after the next one is shown in the panel.
            base.Dispose();
        }

        /// <summary>
        /// Builds a SELECT whose WHERE clause ANDs one condition per filled criteria cell, so the
        /// cell coordinates passed to GetSearchField must match where InitSpreads places the
        /// labels. Example: with only Company "Ab" entered, the query is "Select top 300 * from
        /// Customers where CompanyName like 'Ab%' and ", and the trailing "and " is then cut.
        /// </summary>
        public string BuildQuery()
        {
            string s = "";
            // Uses the non-short-circuit | on two bool comparisons; the result is the same as with
            // ||.
            if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EnterOrder | objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EditCust) {
                s = "Select top 300 * from Customers where ";
                s += GetSearchField(0, 1, "CompanyName", 0);
                s += GetSearchField(1, 1, "ContactName", 0);
                s += GetSearchField(1, 3, "Country", 0);
                s += GetSearchField(0, 3, "Phone", 0);
                s += GetSearchField(2, 1, "ID", 0);
                
            } else if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.FindOrder | objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EditOrder) {
                s = "Select top 100 OrderID, CustomerID, BillCompany, ShipCompany, OrderDate, PaymentNumber from Orders where ";
                s += GetSearchField(0, 1, "BillCompany", 0);
                s += GetSearchField(1, 1, "BillName", 0);
                s += GetSearchField(1, 3, "BillCountry", 0);
                s += GetSearchField(0, 3, "BillPhone", 0);
                s += GetSearchField(2, 1, "CustomerID", 0);
                    
                //date or others...
                s += GetSearchField(3, 1, "OrderDate", 0);
                // Order number is the only exact numeric match; every other field is a starts-with
                // match.
                s += GetSearchField(2, 3, "OrderID", 1);
                s += GetSearchField(3, 3, "PaymentNumber", 0);

            }
            
            //Strip last and or where. Just do both to make sure
            if (s.Substring(s.Length - 4, 4) == "and ") {
                // Removing "and " first matters: when no criteria are filled, the string then ends
                // in "where ", which the second check cuts so every row up to the TOP limit is
                // returned.
                s = s.Substring(0, s.Length - 4);
            }
            if (s.Substring(s.Length - 6, 6) == "where ") {
                s = s.Substring(0, s.Length - 6);
            }
            return s;
        }

        //searchtype: 0=starts-with match, otherwise exact numeric match
        public string GetSearchField(int row, int col, string FieldName, int searchtype)
        {
            // Returns null for an empty cell, which adds nothing when concatenated onto the query.
            // A text search doubles single quotes, so O'Neil becomes like 'O''Neil%'. A numeric
            // search trims the text and parses it as long: "42" gives "OrderID = 42 and ", while
            // unparsable text gives "1 = 0 and ", which matches no rows.
            string strText = null;
            string strOut = null;
            //added 1-12-06 ADDED .tostring() !!! long integers != int
            System.Object o = ssSearch.Sheets[0].GetValue(row, col);
            // A date is matched by its day: the database compares a date as its text, which leaves
            // out a midnight time.
            strText = o == null ? null : o is DateTime ? ((DateTime) o).ToShortDateString() : o.ToString();
            if (strText != null) {
                if (searchtype == 0) {
                    strOut = FieldName + " like '" + strText.Replace("'", "''") + "%' and ";
                } else {
                    long number;
                    if (long.TryParse(strText.Trim(), out number)) {
                        strOut = FieldName + " = " + number + " and ";
                    } else {
                        strOut = "1 = 0 and ";
                    }
                }
            }
            return strOut;
        }

        /// <summary>
        /// Sets the button and window title for customer or order searches; AddCust leaves the
        /// designer text.
        /// </summary>
        public void InitText()
        {
            if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EnterOrder | objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EditCust) {
                btnFind.Text = "Find Customer";
                this.Text = "Find Customer";
               
            } else if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.FindOrder | objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EditOrder) {
                btnFind.Text = "Find Order";
                this.Text = "Find Order";
            }
        }

        /// <summary>
        /// Records the horizontal scale factor when Windows Forms scales the form, then lets the
        /// base class scale the controls.
        /// </summary>
        protected override void ScaleControl(SizeF factor, BoundsSpecified specified)
        {
            dpiScale = factor.Width;

            base.ScaleControl(factor, specified);
        }
		
        /// <summary>
        /// Builds the criteria grid, where columns 0 and 2 are locked labels and columns 1 and 3
        /// take input. A 4x4 data model is filled and cut to 3 rows for customer searches or kept
        /// at 4 for order searches, then swapped in as the sheet's data model at the end.
        /// </summary>
        public void InitSpreads()
        {
            FarPoint.Win.Spread.Model.ISheetDataModel fpData = null;
            
            fpData = new FarPoint.Win.Spread.Model.DefaultSheetDataModel(4, 4);
            
            ssSearch.Width = 450;
            ssSearch.Height = 140;
            
            ssCust.Sheets[0].OperationMode = OperationMode.SingleSelect;
            
            this.ssSearch.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
            this.ssSearch.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
            
            ssSearch.Sheets[0].Columns[0].Width = (int) (80 / dpiScale);
            // With Width 450, (450 - 210) / 2 = 120 in integer math, so at dpiScale 1.0 the
            // columns are 80, 120, 120 and 120. At 1.25 the first becomes 80 / 1.25 = 64.
            ssSearch.Sheets[0].Columns[1].Width =  (int) (((ssSearch.Width - 210) / 2) / dpiScale);
            ssSearch.Sheets[0].Columns[2].Width = (int) (120 / dpiScale);
            ssSearch.Sheets[0].Columns[3].Width = (int) (((ssSearch.Width - 210) / 2) / dpiScale);
            

            //Labels
            fpData.SetValue(0, 0, "Company:");
            // Each label sits to the left of the input cell GetSearchField reads, so Company at
            // (0,0) pairs with input (0,1) and Name at (1,0) with (1,1).
            fpData.SetValue(1, 0, "Name:");
            fpData.SetValue(2, 0, "Cust ID:");
            
            fpData.SetValue(0, 2, "Phone:");
            fpData.SetValue(1, 2, "Country:");
            
            // Three rows for customer searches.
            fpData.RowCount = 3;
            
            if (objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.FindOrder | objFrm.OrderAction == fpOrderEntry.fpOrderEntry.enumSearchType.EditOrder) {
                // Order searches add a fourth row and more labels, making Order Number (2,3),
                // Order Date (3,1) and Payment Number (3,3) inputs.
                fpData.RowCount = 4;
                fpData.SetValue(3, 0, "Order Date:");
                fpData.SetValue(2, 2, "Order Number:");
                fpData.SetValue(3, 2, "Payment Number:");
                //set datetime mask for order date field
                ssSearch.Sheets[0].Cells[3, 1].CellType = new FarPoint.Win.Spread.CellType.DateTimeCellType();
            }

            //Add NamedStyle for first column
            NamedStyle cs = new NamedStyle("colstyle");
            // Shared style for the label columns: locked so they can't be edited, right-aligned
            // toward their input cells, and in a regular-weight font unlike the bold form font.
            cs.BackColor = System.Drawing.Color.FromArgb(241, 245, 214);
            cs.Locked = true;
            cs.HorizontalAlignment = CellHorizontalAlignment.Right;
            cs.Font = new System.Drawing.Font(ssSearch.Font.Name, ssSearch.Font.Size, FontStyle.Regular);
            ssSearch.Sheets[0].NamedStyles.Add(cs);
            
            ssSearch.Sheets[0].Columns[0].StyleName = "colstyle";
            ssSearch.Sheets[0].Columns[2].StyleName = "colstyle";
            
            //Header stuff
            this.ssSearch.Sheets[0].Models.ColumnHeaderSpan.Add(0, 0, 1, 4);
            // The first column header is spanned across all four columns, so this label and the
            // gradient cell type fill the whole header row.
            ssSearch.Sheets[0].Columns[0].Label = "Enter Search Criteria";
            ssSearch.Sheets[0].ColumnHeader.Cells[0, 0].CellType = this.GreenGradientHeader;

            this.ssSearch.Sheets[0].RowHeader.Visible = false;
            
            //speed
            this.ssSearch.Sheets[0].Models.Data = fpData;
        }
		
        /// <summary>
        /// Ends any cell edit in progress so the last typed value is committed before BuildQuery
        /// reads the criteria cells.
        /// </summary>
        private void btnFind_Click(System.Object sender, System.EventArgs e)
        {
            ssSearch.StopCellEditing();
            ListCustomers();
        }
		
        private void ssCust_CellDoubleClick(System.Object sender, FarPoint.Win.Spread.CellClickEventArgs e)
        {
            ShowNextForm();
        }
		
        /// <summary>
        /// Switches the host to AddCust so ShowNextForm skips the row check and opens the customer
        /// form with CustomerID -1; OrderAction stays AddCust on the host afterwards.
        /// </summary>
        private void btnAddCust_Click(System.Object sender, System.EventArgs e)
        {
            objFrm.CustomerID = -1;
            objFrm.OrderAction = fpOrderEntry.fpOrderEntry.enumSearchType.AddCust;
            ShowNextForm();
        }
	}
}
