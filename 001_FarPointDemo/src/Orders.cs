/*
 * Builds an order-entry window that loads customer, employee and product tables, binds an
 * order-details table to a Spread grid, and fills the header controls from the caller's orders row
 * when editing. The grid's product column is a multi-column combo over the product list, which is
 * grouped by category the first time it drops down. Edits to grid cells or text boxes set a shared
 * dirty flag only once the window is visible. A grid cell change rewrites the subtotal text, and
 * that text change triggers ReCalculateTotal to refresh the total. OK validates the two combo
 * choices, writes the order row and all its detail rows, reloads the saved row into the caller's
 * orders table and closes. The constructor must create the controls, attach handlers, load tables,
 * bind the grid and fill the form, in that order.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Model;

using FpNorthWind;
namespace FarPoint.Demo
{
    /// <summary>
    /// Window for one order: the caller passes the action, its orders table and the order key, and
    /// gets the saved row back through dtOrders.LoadDataRow.
    /// </summary>
    public class Orders : System.Windows.Forms.Form
    {
        //Init the table
        private System.Data.DataTable dtCustomers;
        /// <summary>
        /// Employees keyed by EmployeeID; its row order is also the item order of salesCombo.
        /// </summary>
        private System.Data.DataTable dtEmployees;
        /// <summary>
        /// Products keyed by ProductID; ProcessProducts replaces its Picture bytes with a Category
        /// Bitmap column, and the table serves as the grid's product drop-down list.
        /// </summary>
        private System.Data.DataTable dtProducts;
        /// <summary>
        /// The caller's orders table; InitForm calls Rows.Find(orderID) on it, so it needs a
        /// primary key on the order ID.
        /// </summary>
        private System.Data.DataTable dtOrders;
        //dtOrderDetails should bind to the spread
        private System.Data.DataTable dtOrderDetails;

        
        /// <summary>
        /// Becomes true on any edit made while the window is visible; OK saves and Cancel asks for
        /// confirmation only when it is true.
        /// </summary>
        private bool dirtyState;
        /// <summary>
        /// Set after the first product drop-down is laid out, so grouping and column removal run
        /// once per window.
        /// </summary>
        private bool initialized;
        /// <summary>
        /// Stays -1 until the caller passes a key for Edit, or until Orders.Insert returns the new
        /// ID on save.
        /// </summary>
        private int orderID = -1;
        /// <summary>
        /// Add or Edit; it chooses which parts of InitForm and btnOK_Click run.
        /// </summary>
        private ActionType currentAction;
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.ComboBox billCombo;
        private System.Windows.Forms.TextBox txtBillAddress;
        private System.Windows.Forms.TextBox txtBillCity;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.TextBox txtShipAddress;
        private System.Windows.Forms.Label label3;
        private System.Windows.Forms.ComboBox salesCombo;
        private System.Windows.Forms.RadioButton radioSpeedy;
        private System.Windows.Forms.RadioButton radioFederal;
        private System.Windows.Forms.RadioButton radioUnited;
        private System.Windows.Forms.Label label5;
        private System.Windows.Forms.Label label6;
        private System.Windows.Forms.DateTimePicker dateOrder;
        private System.Windows.Forms.Label label7;
        private System.Windows.Forms.DateTimePicker dateRequired;
        private System.Windows.Forms.Label label8;
        private FarPoint.Win.Spread.FpSpread listSpread;
        private FarPoint.Win.Spread.SheetView listSpread_Sheet1;
        private System.Windows.Forms.Button btnPrint;
        private System.Windows.Forms.ToolStrip toolStrip1;
        private System.Windows.Forms.GroupBox groupBox1;
        private System.Windows.Forms.GroupBox groupBox2;
        private System.Windows.Forms.TextBox txtTotal;
        private System.Windows.Forms.TextBox txtFreight;
        private System.Windows.Forms.TextBox txtSub;
        private System.Windows.Forms.Label label11;
        private System.Windows.Forms.Label label10;
        private System.Windows.Forms.Label label9;
        private System.Windows.Forms.TextBox txtShipTo;
        private System.Windows.Forms.Button btnCancel;
        private System.Windows.Forms.Button btnOK;
        private System.Windows.Forms.TextBox txtBillRegion;
        private System.Windows.Forms.TextBox txtBillPostalCode;
        private System.Windows.Forms.TextBox txtBillCountry;
        private System.Windows.Forms.TextBox txtShipCity;
        private System.Windows.Forms.TextBox txtShipRegion;
        private System.Windows.Forms.TextBox txtShipPostalCode;
        private System.Windows.Forms.TextBox txtShipCountry;
        private System.Windows.Forms.Label labelOrderID;
        private System.Windows.Forms.DateTimePicker dateShipped;



        public Orders(Form parent, ActionType action,DataTable orders, int key)
        {   //Initialization
            // The window opens as a child of the caller's MDI form.
            this.MdiParent = parent;
            this.DoubleBuffered = true;
            currentAction = action;
            orderID = key;
            dtOrders = orders;

            //Initializes the components.
            InitializeComponent();
            // Handlers need the controls that InitializeComponent just created. The control
            // changes InitForm makes later leave dirtyState false, because every dirty-flag
            // handler checks Visible first.
            AddEventHandlers();


            //Init the dataTables
            InitDataTables();



            //Bind data to the spread. 
            BindDataToSpread(dtOrderDetails);

            //Initializes the order form.
            InitForm();
        }

        #region Data initialize
        /// <summary>
        /// Loads the lookup tables and gives each a primary key so later Rows.Find calls by ID
        /// work. It starts with an empty-order detail table, which Edit replaces in InitForm.
        /// </summary>
        public void InitDataTables()
        {
            //Init the dataTables and set the primery keys.
            dtCustomers = Customers.GetCustomers();
            dtEmployees = Employees.GetEmployees();
            dtProducts = Products.GetProducts();
            dtCustomers.PrimaryKey = new DataColumn[] { dtCustomers.Columns["CustomerID"] };
            dtEmployees.PrimaryKey = new DataColumn[] { dtEmployees.Columns["EmployeeID"] };
            dtProducts.PrimaryKey = new DataColumn[] { dtProducts.Columns["ProductID"] };

            
            //Get order detail
            dtOrderDetails = OrderDetails.FindOrderDetailsExc(-1);
            // This must run before BindDataToSpread hands dtProducts to the combo, so the
            // drop-down gets image data rather than raw picture bytes.
            ProcessProducts(dtProducts);
        }

        #endregion

        #region Bind Data
        /// <summary>
        /// Rebuilds the grid around a detail table. It is called once from the constructor and
        /// again for Edit with that order's details.
        /// </summary>
        public void BindDataToSpread(DataTable dt)
        {
            // Reset drops earlier binding and formatting, so a second call starts from defaults.
            listSpread.ActiveSheet.Reset();
            listSpread.ActiveSheet.ColumnCount = 5;
            // Only the four bound columns come from the table; column 4 stays unbound and is
            // filled by its formula.
            listSpread.ActiveSheet.AutoGenerateColumns = false;
            listSpread.ActiveSheet.DataSource = dt;

            listSpread.ActiveSheet.BindDataColumn(0, "ProductID");
            listSpread.ActiveSheet.BindDataColumn(1, "UnitPrice");
            listSpread.ActiveSheet.BindDataColumn(2, "Quantity");
            listSpread.ActiveSheet.BindDataColumn(3, "Discount");
            listSpread.InterfaceRenderer = null;
            listSpread.VerticalScrollBarPolicy = ScrollBarPolicy.AsNeeded;
            listSpread.ActiveSheet.AlternatingRows.Count = 2;
            listSpread.ActiveSheet.AlternatingRows.Get(0).BackColor = System.Drawing.Color.FromArgb(234, 236, 245);
            listSpread.ActiveSheet.AlternatingRows.Get(1).BackColor = System.Drawing.Color.White;
                 
            
            // The chained assignment sets the form's BackColor to white as well as the sheet's
            // gray area.
            listSpread.ActiveSheet.GrayAreaBackColor = BackColor = System.Drawing.Color.White;
            listSpread.ActiveSheet.RowHeaderAutoText = HeaderAutoText.Blank;
            listSpread.ActiveSheet.ColumnHeader.AutoText = HeaderAutoText.Blank;

            //To make the editing easier in the Spread , set the column edit mdoe to permanent.
            listSpread.EditModePermanent = true;
          
            //Init column style, init cell Types
            //Set cell type:
            // CurrencyType
            CurrencyCellType unitPriceCell = new CurrencyCellType();
            unitPriceCell.CurrencySymbol = "$";
            unitPriceCell.DecimalPlaces = 2;

            // IntegerType
            NumberCellType quantityCell = new NumberCellType();
            quantityCell.DecimalPlaces = 0;
            quantityCell.SpinButton = true;

            // PercentType
            PercentCellType discountCell = new PercentCellType();
            discountCell.DecimalPlaces = 0;
            // Discount is a fraction from 0 to 1; a stored 0.15 shows as 15%.
            discountCell.MaximumValue = 1;
            discountCell.MinimumValue = 0;
            discountCell.SpinButton = true;
           
            // Consider the multi-column combo box, set the cell type to : 
            // MultiColumnComboBoxCellType.
            //
            // To bind the product list to the multiCombox, or you can improve the multi 
            //column combo box, set other properties.

            
            //Create a MultiColumnComboBoxCellType for the product column.
            MultiColumnComboBoxCellType nameCellType = new MultiColumnComboBoxCellType();
            
            // Configure the columns
            nameCellType.ColumnEditName = "ProductName"; //this sets which column to use - the ProductName column in the MultiColumnComboBoxCellType
            nameCellType.DataColumnName = "ProductID";  //this sets which column to bind the data to - the ProductID column in the MultiColumnComboBoxCellType
            
            // Drop-down list width in pixels, wide enough to show several product columns side by
            // side.
            nameCellType.ListWidth = 556;

            nameCellType.MaxDrop = 8; //how many entries can be dropped down in the combo box

            // Bind the combo to the Products table
            nameCellType.DataSourceList = dtProducts;

            // Set columns

            // Product Name
            listSpread.ActiveSheet.Columns[0].Label = "Product Name";
            listSpread.ActiveSheet.Columns[0].CellType = nameCellType;
           
            // Unit Price
            listSpread.ActiveSheet.Columns[1].Label = "Unit Price";
            listSpread.ActiveSheet.Columns[1].CellType = unitPriceCell;

            // Quantity
            listSpread.ActiveSheet.Columns[2].Label = "Quantity";
            listSpread.ActiveSheet.Columns[2].CellType = quantityCell;

            // Discount
            listSpread.ActiveSheet.Columns[3].Label = "Discount";
            listSpread.ActiveSheet.Columns[3].CellType = discountCell;
        
            // Extended Price
            listSpread.ActiveSheet.Columns[4].Label = "Extended Price";
            // Each row computes unit price × quantity × (1 − discount); for example 10.00 × 3 × (1
            // − 0.15) gives 25.50.
            listSpread.ActiveSheet.Columns[4].Formula = "B1*C1*(1-D1)";
            listSpread.ActiveSheet.Columns[4].CellType = unitPriceCell;
            // The cell is locked because its value always comes from the formula.
            listSpread.ActiveSheet.Columns[4].Locked = true;
            //Set the column size approapriate
            listSpread.ActiveSheet.Columns[0].Width = 197;
            listSpread.ActiveSheet.Columns[1].Width = 87;
            listSpread.ActiveSheet.Columns[2].Width = 65;
            listSpread.ActiveSheet.Columns[3].Width = 120;
            listSpread.ActiveSheet.Columns[4].Width = 150;

            // Leaves a blank row at the bottom where a new line item can be entered.
            listSpread.ActiveSheet.DataAllowAddNew = true;

        }


        #endregion

        #region Initialize and Event Handler
        /// <summary>
        /// Fills the header controls for Add and Edit. Other actions leave both combos empty.
        /// </summary>
        public void InitForm()
        {
            int i;
            //Init the others components of the form.
            //Init the Bill and Sales combo using the privous created dataTables
            if (currentAction == ActionType.Add || currentAction == ActionType.Edit)
            {
                // The combo is bound straight to dtCustomers, so its SelectedIndex is also a row
                // index into dtCustomers.Rows; billCombo_SelectedIndexChanged and btnOK_Click
                // depend on this.
                billCombo.DataSource = dtCustomers;
                billCombo.DisplayMember = "CompanyName";
                txtSub.Text = (0).ToString("C");

                //Init Sales person combo list
                for (i = 0; i < dtEmployees.Rows.Count; i++)
                {
                    // Items use the "First, Last" form that FindEmployeeIDByName later splits back
                    // into names.
                    salesCombo.Items.Add(dtEmployees.Rows[i]["FirstName"].ToString() + ", " + dtEmployees.Rows[i]["LastName"].ToString());
                }
                this.txtFreight.Text = (0).ToString("C");

            }
            
            
            
            if (currentAction == ActionType.Add)
            {
                // This needs at least one employee row, or setting index 0 throws.
                salesCombo.SelectedIndex = 0;
                // A new order is not shipped yet: the minimum date stands for no ship date, as in Edit.
                dateShipped.Value = DateTimePicker.MinimumDateTime;
                btnPrint.Visible = false;
                //Set order id
                labelOrderID.Text = "* " + FpNorthWind.Orders.GetNextOrderID().ToString();
            }            

            // Edit reloads the grid with the order's saved lines, then copies the order row into
            // the controls.
            if (this.currentAction == ActionType.Edit)
            {
                
                //Initializes and bind the informals and combo box
                dtOrderDetails = FpNorthWind.OrderDetails.FindOrderDetailsExc(orderID);
                //Bind data to the listSpread
                BindDataToSpread(dtOrderDetails);
                

                DataRow order;
                DataRow customers;
                DataRow emp;
                // Rows.Find returns null when no row has this key, and the lines below index the
                // result directly.
                order = dtOrders.Rows.Find(orderID);
                // The order's Customer value is a CustomerID key into dtCustomers; the combo
                // selects that customer's row.
                customers = dtCustomers.Rows.Find(order["Customer"]);
                billCombo.SelectedIndex = dtCustomers.Rows.IndexOf(customers);
                
                txtBillAddress.Text = customers["Address"].ToString();
                txtBillCity.Text = customers["City"].ToString();
                txtBillCountry.Text = customers["Country"].ToString();
                txtBillPostalCode.Text = customers["PostalCode"].ToString();
                txtBillRegion.Text = customers["Region"].ToString();
                txtFreight.Text = Convert.ToDecimal(order["Freight"]).ToString("C");
                txtShipAddress.Text = order["ShipAddress"].ToString();
                txtShipCity.Text = order["ShipCity"].ToString();
                txtShipCountry.Text = order["ShipCountry"].ToString();
                txtShipPostalCode.Text = order["ShipPostalCode"].ToString();
                txtShipRegion.Text = order["ShipRegion"].ToString();
                txtShipTo.Text = order["ShipName"].ToString();
                // The shipper's name, not its ID, picks the radio button.
                SetShipperByID(order["Shipper"].ToString());
                dateOrder.Value = Convert.ToDateTime(order["OrderDate"]);
                dateRequired.Value = Convert.ToDateTime(order["RequiredDate"]);
                // An unshipped order has DBNull here; DateTimePicker cannot hold null, so its
                // minimum date is shown instead.
                dateShipped.Value = (order["ShippedDate"] == DBNull.Value) ? DateTimePicker.MinimumDateTime : Convert.ToDateTime(order["ShippedDate"]);

                labelOrderID.Text = orderID.ToString();
                emp = dtEmployees.Rows.Find(order["EmployeeID"]);
                // The text uses the same "First, Last" form as the combo items, so it matches one
                // of them.
                salesCombo.Text = emp["FirstName"] + ", " + emp["LastName"];
            }
        }

        private void AddEventHandlers()
        {
            // Picking a customer fills the bill fields and copies them into the ship fields.
            billCombo.SelectedIndexChanged += new System.EventHandler(this.billCombo_SelectedIndexChanged);
            listSpread.ComboDropDown +=new EditorNotifyEventHandler(listSpread_ComboDropDown);
            listSpread.ComboSelChange += new EditorNotifyEventHandler(listSpread_ComboSelChange);
            listSpread.ComboCloseUp += new EditorNotifyEventHandler(listSpread_ComboCloseUp);
            // Changes to the formula column drive the subtotal.
            listSpread.ActiveSheet.CellChanged += new SheetViewEventHandler(this.ActiveSheet_CellChanged);
            btnPrint.Click += new EventHandler(this.btnPrint_Click);
            txtFreight.TextChanged += new EventHandler(txtFreight_TextChanged);
            // Rewriting the subtotal text triggers a new total, which closes the chain started by
            // CellChanged.
            txtSub.TextChanged += new EventHandler(txtSub_TextChanged);
            btnOK.Click += new EventHandler(btnOK_Click);
            btnCancel.Click += new EventHandler(btnCancel_Click);
            txtFreight.Leave += new EventHandler(txtFreight_Leave);

            //Add event handlers to catch dirty state change
            this.billCombo.TextChanged += new EventHandler(OrderDataChanged);
            this.txtShipAddress.TextChanged += new EventHandler(OrderDataChanged);
            this.txtShipCity.TextChanged += new EventHandler(OrderDataChanged);
            this.txtShipCountry.TextChanged += new EventHandler(OrderDataChanged);
            this.txtShipPostalCode.TextChanged += new EventHandler(OrderDataChanged);
            this.txtShipRegion.TextChanged += new EventHandler(OrderDataChanged);
            this.txtShipTo.TextChanged += new EventHandler(OrderDataChanged);
            this.txtFreight.TextChanged += new EventHandler(OrderDataChanged);
            this.salesCombo.TextChanged += new EventHandler(OrderDataChanged);
            // Grid edits reach the dirty flag through the data model, in addition to CellChanged.
            this.listSpread.ActiveSheet.Models.Data.Changed += new SheetDataModelEventHandler(this.Data_Changed);
        }

        private void btnCancel_Click(object sender, System.EventArgs e)
        {
            // Closes at once when nothing changed; otherwise it closes only after the user
            // confirms.
            if (dirtyState)
            {
                
                if (MessageBox.Show("You are about to close this window. If you click Yes, any unsaved contents will be lost. \r\nAre you sure to continue?", "Please confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk) == DialogResult.Yes)
                {
                    this.Close();
                }
            }
            else
            {
                Close();
            }
        }

        /// <summary>
        /// Saves only when something changed and both combos have a selection. It writes the order
        /// row first, because a new order's ID comes back from Insert. Then it writes every detail
        /// row under that ID.
        /// </summary>
        private void btnOK_Click(object sender, System.EventArgs e)
        {
            if (dirtyState)
            {
                // The 13 order values go to Orders.Insert or Update in this order. Index 6 holds
                // freight, and an empty ship region is stored as a single space.
                object[] itemArray;
                if (ValidateInput())
                {
                    //This is the add new order action.
                    if (this.currentAction == ActionType.Add || this.currentAction == ActionType.Edit)
                    {

                        #region Order
                        //Prepare the Order table data.
                        itemArray = new object[13] {this.dtCustomers.Rows[this.billCombo.SelectedIndex]["CustomerID"],
                                                    this.FindEmployeeIDByName(this.salesCombo.Text),
                                                    this.dateOrder.Value,
                                                    this.dateRequired.Value,
                                                    this.dateShipped.Value,
                                                    this.GetShipperID(),
                                                    0m,
                                                    this.txtShipTo.Text,
                                                    this.txtShipAddress.Text,
                                                    this.txtShipCity.Text,
                                                    (this.txtShipRegion.Text == "") ? " " : this.txtShipRegion.Text,
                                                    this.txtShipPostalCode.Text,
                                                    this.txtShipCountry.Text};

                        #endregion

                        #region Calculate total
                        //Calculate the total number.
                        decimal dFreight;
                        // Freight is parsed again from its text box and replaces the 0m
                        // placeholder at index 6.
                        this.ReCalculateTotal(out dFreight);
                        itemArray[6] = dFreight;
                        #endregion

                        #region Insert or update
                        //Excute the Order table insert or update action.
                        bool detailsSaved = true;
                        if (this.currentAction == ActionType.Add)
                        {
                            // The returned ID becomes orderID, so the detail rows below attach to
                            // the new order.
                            this.orderID = (int)FpNorthWind.Orders.Insert(itemArray);
                        }
                        else if (currentAction == ActionType.Edit)
                        {
                            // Edit overwrites the order row and deletes all its detail rows. The
                            // loop below then re-inserts every row now in the grid, so lines
                            // removed in the grid are gone after saving.
                            FpNorthWind.Orders.Update(this.orderID, itemArray);
                            OrderDetails.Delete(this.orderID);
                        }
                        
                       
                        #endregion
                       



                        #region OrderDetails
                        //Prepare the OrderDetails data and insert or update the table.
                        for (int i = 0; i < dtOrderDetails.Rows.Count; i++)
                        {
                            itemArray = new object[5] { this.orderID,
                                                        this.dtOrderDetails.Rows[i]["ProductID"],
                                                        this.dtOrderDetails.Rows[i]["UnitPrice"],
                                                        this.dtOrderDetails.Rows[i]["Quantity"],
                                                        this.dtOrderDetails.Rows[i]["Discount"]};
                            // detailsSaved stays true only if every Insert returns true; otherwise the
                            // window stays open and shows no message.
                            detailsSaved &= OrderDetails.Insert(itemArray);
                        }
                        #endregion 
                       

                        #region Load data and popup info

                        //Load the orders and popup info to let you know the action is completed
                        if (detailsSaved)
                        {
                            // if edit
                            if (currentAction == ActionType.Edit)
                            {
                                // Reloads the saved row from the database into the caller's table;
                                // OverwriteChanges replaces the cached values.
                                this.dtOrders.LoadDataRow(FpNorthWind.Orders.GetOrderByID(this.orderID).ItemArray, LoadOption.OverwriteChanges);
                                MessageBox.Show("Your modification has been saved.", "Modification saved", MessageBoxButtons.OK, MessageBoxIcon.Information);
                            }
                            else
                            {
                                // A new order is fetched as the last row and added to the caller's
                                // table.
                                this.dtOrders.LoadDataRow(FpNorthWind.Orders.GetLastRow().ItemArray, LoadOption.OverwriteChanges);
                                MessageBox.Show("New order has been entered.", "New order entered", MessageBoxButtons.OK, MessageBoxIcon.Information);

                            }
                            
                            this.Close();
                        }
                        #endregion

                    }
                    
                }// end of ValidateInput()

            }
            else
            {
                // Nothing changed, so it closes without writing.
                Close();
            }           
        }
        /// <summary>
        /// Checks only that a customer and a salesperson are selected; -1 means no item is chosen,
        /// for example when typed text matches no item.
        /// </summary>
        private bool ValidateInput()
        {
            if (this.billCombo.SelectedIndex < 0)
            {
                System.Windows.Forms.MessageBox.Show("Please select the Bill info.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                return false;
            }
            if (this.salesCombo.SelectedIndex < 0)
            {
                System.Windows.Forms.MessageBox.Show("Please select the salesperson.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                return false;
            }
            
            return true;
        }
        private void txtSub_TextChanged(object sender, System.EventArgs e)
        {

            //Calculate Total
            decimal dFreight;
            // The freight value returned through out is not needed here; only the total text is
            // refreshed.
            this.ReCalculateTotal(out dFreight);
        }

        private void txtFreight_TextChanged(object sender, System.EventArgs e)
        {
            //Calculate Total
            decimal dFreight;
            this.ReCalculateTotal(out dFreight);
        }

        // Print Button Event 
        private void btnPrint_Click(object sender, System.EventArgs e)
        {
            // Copies the current screen values into the invoice form, including edits that are not
            // saved yet.
            Invoice fInvoice = new Invoice();
            fInvoice.AddBillInfo(billCombo.Text, txtBillAddress.Text, txtBillCity.Text, txtBillCountry.Text);
            fInvoice.AddShipInfo(txtShipTo.Text, txtShipAddress.Text, txtShipCity.Text, txtShipCountry.Text);

            decimal dFreight;
            this.ReCalculateTotal(out dFreight);

            // The CustomerID comes from the selected DataRowView. orderID is the caller's key for
            // Edit, and Print is hidden for Add.
            fInvoice.AddOrderInfo(this.orderID, ((DataRowView)this.billCombo.SelectedItem).Row["CustomerID"].ToString(), this.salesCombo.Text, this.dateOrder.Value, this.dateRequired.Value, this.dateShipped.Value, this.GetShipperWay(), dFreight);


            for (int i = 0; i < this.listSpread.ActiveSheet.Rows.Count; i++)
            {
                // Rows without a product, such as the blank add-new row, are left off the invoice.
                if (this.listSpread.ActiveSheet.Cells[i, 0].Value != null)
                {
                    // The argument order is product ID, name, quantity (column 2), unit price
                    // (column 1), discount as its display text (e.g. "15%"), then extended price.
                    fInvoice.AddOrderDetailsInfo(Convert.ToInt32(this.listSpread.ActiveSheet.Cells[i, 0].Value),
                                                this.listSpread.ActiveSheet.Cells[i, 0].Text,
                                                Convert.ToDouble(listSpread.ActiveSheet.Cells[i, 2].Value),
                                                Convert.ToDouble(listSpread.ActiveSheet.Cells[i, 1].Value),
                                                listSpread.ActiveSheet.Cells[i, 3].Text,
                                                Convert.ToDouble(listSpread.ActiveSheet.Cells[i, 4].Value));
                }
            }

            fInvoice.StartPosition = FormStartPosition.CenterParent;
            fInvoice.ShowDialog(this);
            // The invoice form is disposed once its modal dialog closes.
            fInvoice.Dispose();
        }

        private void ActiveSheet_CellChanged(object sender, SheetViewEventArgs e)
        {
            if (this.Visible)
            {
                // Edits made while InitForm fills the hidden window do not count as changes.
                this.dirtyState = true;
            }

            //Calculate subtotal
            if (e.Column == 4)
            {
                // Sums the extended-price column over all rows; an empty cell converts to 0. For
                // example, 25.50, 40.00 and a blank row give "$65.50" in a US culture.
                decimal dSub = 0;
                for (int i = 0; i < this.listSpread.ActiveSheet.RowCount; i++)
                {
                    dSub += Convert.ToDecimal(listSpread.ActiveSheet.Cells[i, 4].Value);
                }
                // Setting this text fires txtSub_TextChanged, which updates the total.
                this.txtSub.Text = dSub.ToString("C");

            }
           
        }

        private void listSpread_ComboCloseUp(object sender, EditorNotifyEventArgs e)
        {
            // The open drop-down list is a Spread control inside the cell's GeneralEditor.
            if (e.EditingControl is GeneralEditor)
            {
                FpSpread spread = (FpSpread)((GeneralEditor)e.EditingControl).SubEditor;
                if (spread.ActiveSheet.SelectionCount > 0)
                {
                    // Column 1 of the list's active row holds the chosen product's name, which is
                    // checked against the products in the grid's other rows.
                    if (this.RestrictDuplicatedProduct(((object)spread.ActiveSheet.Cells[spread.ActiveSheet.ActiveRowIndex, 1].Value).ToString(), this.listSpread.ActiveSheet.ActiveRowIndex) == true)
                    {
                        MessageBox.Show("You have selected a duplicated product to order.", "Duplicated product", MessageBoxButtons.OK);
                        // A duplicate clears the product, price, quantity and discount of the
                        // grid's active row.
                        this.listSpread.ActiveSheet.Cells[this.listSpread.ActiveSheet.ActiveRowIndex, 0].Value = null;
                        this.listSpread.ActiveSheet.Cells[this.listSpread.ActiveSheet.ActiveRowIndex, 1].Value = null;
                        this.listSpread.ActiveSheet.Cells[this.listSpread.ActiveSheet.ActiveRowIndex, 2].Value = null;
                        this.listSpread.ActiveSheet.Cells[this.listSpread.ActiveSheet.ActiveRowIndex, 3].Value = null;
                    }
                }
            }
            // Editing ends whether or not a duplicate was found.
            listSpread.StopCellEditing();

      
        }
        private void listSpread_ComboSelChange(object sender, EditorNotifyEventArgs e)
        {
            object[] _objItemArray;
            if (e.EditingControl is FpSpread)
            {
                FpSpread spread = (FpSpread)e.EditingControl;
                if (spread.ActiveSheet.SelectionCount > 0)
                {

                    // Item 2 of the chosen product row is copied as the line's unit price.
                    // Quantity defaults to 1 and discount to 0, so the formula column gets a value
                    // at once.
                    _objItemArray = GetProductItemArray();
                    this.listSpread.ActiveSheet.Cells[this.listSpread.ActiveSheet.ActiveRowIndex, 1].Value = Convert.ToDecimal(_objItemArray[2]);
                    this.listSpread.ActiveSheet.Cells[this.listSpread.ActiveSheet.ActiveRowIndex, 2].Value = 1;
                    this.listSpread.ActiveSheet.Cells[this.listSpread.ActiveSheet.ActiveRowIndex, 3].Value = 0;

                }   
            }

        }

        private void listSpread_ComboDropDown(object sender, EditorNotifyEventArgs e)
        {
            // Runs only the first time the drop-down opens; the initialized flag stops grouping
            // and column removal from repeating on the same list.
            if (e.EditingControl is GeneralEditor && !this.initialized)
            {
                FpSpread spread = (FpSpread)((GeneralEditor)e.EditingControl).SubEditor;
                // Grouping must come before the column removal, because QuickGroupByCategory reads
                // column 4 of the list.
                this.QuickGroupByCategory(spread);
                // After this removal the later columns shift left by one, so the column now at
                // index 4 is the one given image cells below.
                spread.ActiveSheet.Columns.Remove(4, 1);
                spread.ActiveSheet.Columns[0].Visible = false;
                spread.ActiveSheet.Columns[1].Width = spread.ActiveSheet.GetPreferredColumnWidth(1);
                spread.ActiveSheet.Columns[2].Width = spread.ActiveSheet.GetPreferredColumnWidth(2);
                spread.ActiveSheet.Columns[3].Width = spread.ActiveSheet.GetPreferredColumnWidth(3);
                // Images in this column come from the Bitmap values that ProcessProducts stored.
                spread.ActiveSheet.Columns[4].CellType = new ImageCellType();
                spread.ActiveSheet.Columns[4].Width = spread.ActiveSheet.GetPreferredColumnWidth(4);
                spread.ActiveSheet.RowHeader.Visible = true;
                this.initialized = true;
            }
        }



        private void billCombo_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            // Returns early for -1, which happens while the bound list resets or nothing is
            // selected.
            if (this.billCombo.SelectedIndex < 0)
            {
                return;
            }

            // SelectedIndex is used as a row index because the combo is bound directly to
            // dtCustomers.
            this.txtBillAddress.Text = this.dtCustomers.Rows[this.billCombo.SelectedIndex]["Address"].ToString();

            this.txtBillCity.Text = this.dtCustomers.Rows[this.billCombo.SelectedIndex]["City"].ToString();
            this.txtBillPostalCode.Text = this.dtCustomers.Rows[this.billCombo.SelectedIndex]["PostalCode"].ToString();
            this.txtBillRegion.Text = this.dtCustomers.Rows[this.billCombo.SelectedIndex]["Region"].ToString();
            this.txtBillCountry.Text = this.dtCustomers.Rows[this.billCombo.SelectedIndex]["Country"].ToString();

            // The ship fields default to the billing company and address. Once the window is
            // visible, each of these text changes marks the order dirty.
            this.txtShipTo.Text = this.dtCustomers.Rows[this.billCombo.SelectedIndex]["CompanyName"].ToString();
            this.txtShipAddress.Text = this.txtBillAddress.Text;
            this.txtShipCity.Text = this.txtBillCity.Text;
            this.txtShipRegion.Text = this.txtBillRegion.Text;
            this.txtShipPostalCode.Text = this.txtBillPostalCode.Text;
            this.txtShipCountry.Text = this.txtBillCountry.Text;
        }
        private void txtFreight_Leave(object sender, System.EventArgs e)
        {
            //Calculate and show the total 
            decimal dFreight;
            // Parsing here and writing the value back normalises the entry, for example "12.5"
            // becomes "$12.50" in a US culture. The rewrite fires TextChanged again, which
            // recalculates the total.
            this.ReCalculateTotal(out dFreight);
            this.txtFreight.Text = dFreight.ToString("C");               
        }
        private void Data_Changed(object sender, SheetDataModelEventArgs e)
        {
            // Only cell updates count as edits, and only once the window is shown.
            if (this.Visible && e.Type == SheetDataModelEventType.CellsUpdated)
            {
                this.dirtyState = true;
            }
        }
        //Event handler to catch dirty state.
        private void OrderDataChanged(object sender, System.EventArgs e)
        {
            // Shared by the text and combo handlers; changes made while the window is hidden are
            // ignored.
            if (this.Visible)
            {
                dirtyState = true;
            }
        }
        #endregion

        #region Others
        /// <summary>
        /// Maps the checked radio button to 1 or 2; Federal, or no button checked, gives 3.
        /// </summary>
        private int GetShipperID()
        {
            if (this.radioSpeedy.Checked) return 1;
            if (this.radioUnited.Checked) return 2;
            return 3;
        }

        /// <summary>
        /// Returns the button caption, or an empty string when none is checked.
        /// </summary>
        private string GetShipperWay()
        {
            if (this.radioSpeedy.Checked) return "Speedy";
            if (this.radioUnited.Checked) return "United";
            if (this.radioFederal.Checked) return "Federal";
            return string.Empty;
        }
        /// <summary>
        /// Any name other than the two compared, including an empty string, checks Federal.
        /// </summary>
        private void SetShipperByID(string shipper)
        {
            if (string.Compare(shipper, "Speedy Express") == 0)
            {
                this.radioSpeedy.Checked = true;
                return;
            }
            if (string.Compare(shipper, "United Package") == 0)
            {
                this.radioUnited.Checked = true;
                return;
            }
            else
            {
                this.radioFederal.Checked = true;
                return;
            }
        }

        /// <summary>
        /// Compares product names rather than IDs. It looks up each other row's ProductID in
        /// dtProducts and returns true on the first name that matches. Empty rows and the active
        /// row are skipped.
        /// </summary>
        private bool RestrictDuplicatedProduct(string name, int activeRowIndex)
        {
            //Check the duplicated products, if have then return true.
            for (int i = 0; i < listSpread.ActiveSheet.RowCount; i++)
            {
                if (i != activeRowIndex && listSpread.ActiveSheet.Cells[i, 0].Value!=null)
                {
                    string s=dtProducts.Rows.Find(listSpread.ActiveSheet.Cells[i, 0].Value)["ProductName"].ToString();
                    if (s != null)
                    {
                        if (s == name) return true;
                    }
                }
            }

            return false;


        }
        /// <summary>
        /// Expects the "First, Last" form built in InitForm. Splitting on both comma and space
        /// gives ["First", "", "Last"], which is why the last name is at index 2.
        /// </summary>
        private int FindEmployeeIDByName(string name)
        {
            DataView dv = new DataView(dtEmployees);
            string[] strarray = name.Split(new char[] { ',', ' ' });
            string firstname = strarray[0];
            string lastname = strarray[2];
            // Apostrophes are doubled so that a name containing one still forms a valid RowFilter
            // string literal.
            dv.RowFilter = "FirstName = '"+firstname.Replace("'", "''")+"' AND LastName = '"+lastname.Replace("'", "''")+"'";
            if (dv.Count > 0)
            {
                IEnumerator iter = dv.GetEnumerator();
                iter.MoveNext();
                DataRow dr = ((DataRowView)iter.Current).Row;
                // Returns the first column of the first match as an int, or -1 when no employee
                // matches.
                return (int)dr[0];
            }
            return -1;

        }

        /// <summary>
        /// Parses subtotal and freight as currency in the current culture, and any text that fails
        /// to parse counts as 0. It writes their sum to the total box and returns the freight
        /// through out for saving or printing. For example "$100.00" and "$12.50" give "$112.50".
        /// </summary>
        private void ReCalculateTotal(out decimal dFreight)
        {
            string currency = System.Globalization.NumberFormatInfo.CurrentInfo.CurrencySymbol;
            decimal dfreight;
            decimal dsubTotol;
            try
            {
                dfreight = decimal.Parse(txtFreight.Text, System.Globalization.NumberStyles.Currency);
            }
            catch
            {
                dfreight = (decimal)0.0;
            }

            try
            {
                dsubTotol = decimal.Parse(txtSub.Text, System.Globalization.NumberStyles.Currency);
            }
            catch
            {
                dsubTotol = (decimal)0.0;
            }

            dFreight = dfreight;
            this.txtTotal.Text = (dfreight + dsubTotol).ToString("C"); 

            
            

            
        }

       

        /// <summary>
        /// Builds one row group per run of equal column-4 values, so rows must already be sorted by
        /// that value. Every row needs a non-null value there, because ToString is called on it.
        /// For keys A, A, B, C, C, C the counts are [2, 1, 3]. The groups then start at rows 0, 2
        /// and 3 and span 1, 0 and 2 rows.
        /// </summary>
        private void QuickGroupByCategory(FpSpread spread)
        {
            string key = "";
            key = (((object)spread.ActiveSheet.Cells[0, 4].Value).ToString());
            int counter = 0;
            List<int> group = new System.Collections.Generic.List<int>();
            // The first row starts the first run with a count of 1.
            group.Add(1);

            for (int i = 1; i < spread.ActiveSheet.RowCount; i++)
            {
                if (((object)spread.ActiveSheet.Cells[i, 4].Value).ToString() == key)
                {
                    group[counter] = group[counter] + 1;
                }
                else
                {
                    group.Add(1);
                    counter = counter + 1;
                    key = (((object)spread.ActiveSheet.Cells[i, 4].Value).ToString());
                }

            }

            int j = 0;
            for (int k = 0; k < group.Count; k++)
            {
                // j moves past the whole run, so the next group starts at that run's first row.
                spread.ActiveSheet.Rows.AddRangeGroup(j, group[k] - 1);
                j = j + group[k];
            }

        }

        /// <summary>
        /// Turns each product's Picture bytes into a Bitmap stored in a new Category column, then
        /// removes Picture. Each Picture value must be a byte array, or the cast throws.
        /// </summary>
        private void ProcessProducts(DataTable dt)
        {
            DataColumn cloumn = new DataColumn("Category", typeof(System.Drawing.Image));
            dt.Columns.Add(cloumn);

            for (int i = 0; i < dt.Rows.Count; i++)
            {
                byte[] bData = (byte[])(dt.Rows[i]["Picture"]);

                // The first 78 bytes are skipped; only the bytes after them are decoded as an
                // image.
                int iOffset = 78;
                byte[] bDataNew = new byte[bData.Length - iOffset];

                for (int k = 0; k < bDataNew.Length; k++)
                {
                    bDataNew[k] = bData[k + iOffset];

                }
                Bitmap bm;
                using (System.IO.MemoryStream ms = new System.IO.MemoryStream(bDataNew))
                {
                    ms.Write(bDataNew, 0, bDataNew.Length);
                    bm = (Bitmap)Bitmap.FromStream(ms, true);
                }

                dt.Rows[i]["Category"] = bm;
            }
            // Removing Picture leaves only the image column for the drop-down to show.
            dt.Columns.Remove(dt.Columns["Picture"]);
        }
        /// <summary>
        /// Treats the active cell's value as a ProductID and returns that product's field values.
        /// Rows.Find returns null when the ID is not found.
        /// </summary>
        private object[] GetProductItemArray()
        {
            return dtProducts.Rows.Find(this.listSpread.ActiveSheet.ActiveCell.Value).ItemArray;
        }

        #endregion


        #region Windows Form Designer generated code
        /// <summary>
        /// Releases the designer's component container along with the form.
        /// </summary>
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

        /// <summary>
        /// Designer layout. It gives listSpread_Sheet1 four rows and five frozen columns, but
        /// BindDataToSpread later resets the active sheet and rebuilds its columns.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Orders));
            this.label1 = new System.Windows.Forms.Label();
            this.billCombo = new System.Windows.Forms.ComboBox();
            this.txtBillAddress = new System.Windows.Forms.TextBox();
            this.txtBillCity = new System.Windows.Forms.TextBox();
            this.label2 = new System.Windows.Forms.Label();
            this.txtShipAddress = new System.Windows.Forms.TextBox();
            this.label3 = new System.Windows.Forms.Label();
            this.salesCombo = new System.Windows.Forms.ComboBox();
            this.radioSpeedy = new System.Windows.Forms.RadioButton();
            this.radioFederal = new System.Windows.Forms.RadioButton();
            this.radioUnited = new System.Windows.Forms.RadioButton();
            this.label5 = new System.Windows.Forms.Label();
            this.label6 = new System.Windows.Forms.Label();
            this.dateOrder = new System.Windows.Forms.DateTimePicker();
            this.label7 = new System.Windows.Forms.Label();
            this.dateRequired = new System.Windows.Forms.DateTimePicker();
            this.label8 = new System.Windows.Forms.Label();
            this.listSpread = new FarPoint.Win.Spread.FpSpread();
            this.listSpread_Sheet1 = new FarPoint.Win.Spread.SheetView();
            this.toolStrip1 = new System.Windows.Forms.ToolStrip();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.groupBox2 = new System.Windows.Forms.GroupBox();
            this.txtTotal = new System.Windows.Forms.TextBox();
            this.txtFreight = new System.Windows.Forms.TextBox();
            this.txtSub = new System.Windows.Forms.TextBox();
            this.label11 = new System.Windows.Forms.Label();
            this.label10 = new System.Windows.Forms.Label();
            this.label9 = new System.Windows.Forms.Label();
            this.txtShipTo = new System.Windows.Forms.TextBox();
            this.btnCancel = new System.Windows.Forms.Button();
            this.txtBillRegion = new System.Windows.Forms.TextBox();
            this.txtBillPostalCode = new System.Windows.Forms.TextBox();
            this.txtBillCountry = new System.Windows.Forms.TextBox();
            this.txtShipCity = new System.Windows.Forms.TextBox();
            this.txtShipRegion = new System.Windows.Forms.TextBox();
            this.txtShipPostalCode = new System.Windows.Forms.TextBox();
            this.txtShipCountry = new System.Windows.Forms.TextBox();
            this.btnOK = new System.Windows.Forms.Button();
            this.labelOrderID = new System.Windows.Forms.Label();
            this.dateShipped = new System.Windows.Forms.DateTimePicker();
            this.btnPrint = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.listSpread)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.listSpread_Sheet1)).BeginInit();
            this.groupBox1.SuspendLayout();
            this.groupBox2.SuspendLayout();
            this.SuspendLayout();
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.BackColor = System.Drawing.Color.Transparent;
            this.label1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label1.ForeColor = System.Drawing.Color.Navy;
            this.label1.Location = new System.Drawing.Point(10, 8);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(43, 15);
            this.label1.TabIndex = 0;
            this.label1.Text = "Bill To:";
            // 
            // billCombo
            // 
            this.billCombo.BackColor = System.Drawing.Color.White;
            this.billCombo.FormattingEnabled = true;
            this.billCombo.Location = new System.Drawing.Point(56, 6);
            this.billCombo.Name = "billCombo";
            this.billCombo.Size = new System.Drawing.Size(237, 21);
            this.billCombo.TabIndex = 1;
            // 
            // txtBillAddress
            // 
            this.txtBillAddress.BackColor = System.Drawing.Color.LightGray;
            this.txtBillAddress.Location = new System.Drawing.Point(56, 32);
            this.txtBillAddress.Multiline = true;
            this.txtBillAddress.Name = "txtBillAddress";
            this.txtBillAddress.ReadOnly = true;
            this.txtBillAddress.Size = new System.Drawing.Size(237, 37);
            this.txtBillAddress.TabIndex = 2;
            // 
            // txtBillCity
            // 
            this.txtBillCity.BackColor = System.Drawing.Color.LightGray;
            this.txtBillCity.Location = new System.Drawing.Point(56, 75);
            this.txtBillCity.Name = "txtBillCity";
            this.txtBillCity.ReadOnly = true;
            this.txtBillCity.Size = new System.Drawing.Size(76, 20);
            this.txtBillCity.TabIndex = 2;
            // 
            // label2
            // 
            this.label2.AutoSize = true;
            this.label2.BackColor = System.Drawing.Color.Transparent;
            this.label2.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label2.ForeColor = System.Drawing.Color.Navy;
            this.label2.Location = new System.Drawing.Point(381, 8);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(51, 15);
            this.label2.TabIndex = 0;
            this.label2.Text = "Ship To:";
            // 
            // txtShipAddress
            // 
            this.txtShipAddress.BackColor = System.Drawing.Color.White;
            this.txtShipAddress.Location = new System.Drawing.Point(435, 32);
            this.txtShipAddress.Multiline = true;
            this.txtShipAddress.Name = "txtShipAddress";
            this.txtShipAddress.Size = new System.Drawing.Size(237, 37);
            this.txtShipAddress.TabIndex = 2;
            // 
            // label3
            // 
            this.label3.AutoSize = true;
            this.label3.BackColor = System.Drawing.Color.Transparent;
            this.label3.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label3.ForeColor = System.Drawing.Color.Navy;
            this.label3.Location = new System.Drawing.Point(10, 146);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(82, 15);
            this.label3.TabIndex = 3;
            this.label3.Text = "Salesperson:";
            // 
            // salesCombo
            // 
            this.salesCombo.FormattingEnabled = true;
            this.salesCombo.Location = new System.Drawing.Point(93, 143);
            this.salesCombo.Name = "salesCombo";
            this.salesCombo.Size = new System.Drawing.Size(181, 21);
            this.salesCombo.TabIndex = 4;
            // 
            // radioSpeedy
            // 
            this.radioSpeedy.AutoSize = true;
            this.radioSpeedy.BackColor = System.Drawing.Color.Transparent;
            this.radioSpeedy.Checked = true;
            this.radioSpeedy.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.radioSpeedy.ForeColor = System.Drawing.Color.Navy;
            this.radioSpeedy.Location = new System.Drawing.Point(17, 21);
            this.radioSpeedy.Name = "radioSpeedy";
            this.radioSpeedy.Size = new System.Drawing.Size(67, 19);
            this.radioSpeedy.TabIndex = 5;
            this.radioSpeedy.TabStop = true;
            this.radioSpeedy.Text = "Speedy";
            this.radioSpeedy.UseVisualStyleBackColor = false;
            // 
            // radioFederal
            // 
            this.radioFederal.AutoSize = true;
            this.radioFederal.BackColor = System.Drawing.Color.Transparent;
            this.radioFederal.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.radioFederal.ForeColor = System.Drawing.Color.Navy;
            this.radioFederal.Location = new System.Drawing.Point(225, 19);
            this.radioFederal.Name = "radioFederal";
            this.radioFederal.Size = new System.Drawing.Size(67, 19);
            this.radioFederal.TabIndex = 5;
            this.radioFederal.Text = "Federal";
            this.radioFederal.UseVisualStyleBackColor = false;
            // 
            // radioUnited
            // 
            this.radioUnited.AutoSize = true;
            this.radioUnited.BackColor = System.Drawing.Color.Transparent;
            this.radioUnited.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.radioUnited.ForeColor = System.Drawing.Color.Navy;
            this.radioUnited.Location = new System.Drawing.Point(123, 21);
            this.radioUnited.Name = "radioUnited";
            this.radioUnited.Size = new System.Drawing.Size(61, 19);
            this.radioUnited.TabIndex = 5;
            this.radioUnited.Text = "United";
            this.radioUnited.UseVisualStyleBackColor = false;
            // 
            // label5
            // 
            this.label5.AutoSize = true;
            this.label5.BackColor = System.Drawing.Color.Transparent;
            this.label5.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label5.ForeColor = System.Drawing.Color.Navy;
            this.label5.Location = new System.Drawing.Point(12, 189);
            this.label5.Name = "label5";
            this.label5.Size = new System.Drawing.Size(57, 15);
            this.label5.TabIndex = 8;
            this.label5.Text = "Order ID:";
            // 
            // label6
            // 
            this.label6.AutoSize = true;
            this.label6.BackColor = System.Drawing.Color.Transparent;
            this.label6.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label6.ForeColor = System.Drawing.Color.Navy;
            this.label6.Location = new System.Drawing.Point(136, 189);
            this.label6.Name = "label6";
            this.label6.Size = new System.Drawing.Size(72, 15);
            this.label6.TabIndex = 9;
            this.label6.Text = "Order Date:";
            // 
            // dateOrder
            // 
            this.dateOrder.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dateOrder.Location = new System.Drawing.Point(208, 186);
            this.dateOrder.Name = "dateOrder";
            this.dateOrder.Size = new System.Drawing.Size(79, 20);
            this.dateOrder.TabIndex = 10;
            // 
            // label7
            // 
            this.label7.AutoSize = true;
            this.label7.BackColor = System.Drawing.Color.Transparent;
            this.label7.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label7.ForeColor = System.Drawing.Color.Navy;
            this.label7.Location = new System.Drawing.Point(308, 189);
            this.label7.Name = "label7";
            this.label7.Size = new System.Drawing.Size(90, 15);
            this.label7.TabIndex = 9;
            this.label7.Text = "Required Date:";
            // 
            // dateRequired
            // 
            this.dateRequired.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dateRequired.Location = new System.Drawing.Point(398, 186);
            this.dateRequired.Name = "dateRequired";
            this.dateRequired.Size = new System.Drawing.Size(83, 20);
            this.dateRequired.TabIndex = 10;
            // 
            // label8
            // 
            this.label8.AutoSize = true;
            this.label8.BackColor = System.Drawing.Color.Transparent;
            this.label8.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label8.ForeColor = System.Drawing.Color.Navy;
            this.label8.Location = new System.Drawing.Point(504, 189);
            this.label8.Name = "label8";
            this.label8.Size = new System.Drawing.Size(85, 15);
            this.label8.TabIndex = 9;
            this.label8.Text = "Shipped Date:";
            // 
            // listSpread
            // 
            this.listSpread.AccessibleDescription = "";
            this.listSpread.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.listSpread.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
            this.listSpread.Location = new System.Drawing.Point(9, 212);
            this.listSpread.Name = "listSpread";
            this.listSpread.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.listSpread_Sheet1});
            this.listSpread.Size = new System.Drawing.Size(666, 93);
            this.listSpread.TabIndex = 11;
            this.listSpread.SetViewportLeftColumn(0, 0, 5);
            this.listSpread.SetActiveViewport(0, 0, -1);
            // 
            // listSpread_Sheet1
            // 
            this.listSpread_Sheet1.Reset();
            this.listSpread_Sheet1.SheetName = "Sheet1";
            // Formulas and custom names must be loaded with R1C1 reference style
            this.listSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1;
            this.listSpread_Sheet1.RowCount = 4;
            this.listSpread_Sheet1.FrozenColumnCount = 5;
            this.listSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1;
            // 
            // toolStrip1
            // 
            this.toolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.toolStrip1.Location = new System.Drawing.Point(0, 511);
            this.toolStrip1.Name = "toolStrip1";
            this.toolStrip1.Size = new System.Drawing.Size(678, 25);
            this.toolStrip1.TabIndex = 14;
            this.toolStrip1.Text = "toolStrip1";
            // 
            // groupBox1
            // 
            this.groupBox1.BackColor = System.Drawing.Color.Transparent;
            this.groupBox1.Controls.Add(this.radioSpeedy);
            this.groupBox1.Controls.Add(this.radioUnited);
            this.groupBox1.Controls.Add(this.radioFederal);
            this.groupBox1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.groupBox1.ForeColor = System.Drawing.Color.Navy;
            this.groupBox1.Location = new System.Drawing.Point(311, 124);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(361, 56);
            this.groupBox1.TabIndex = 15;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Ship Via:";
            // 
            // groupBox2
            // 
            this.groupBox2.BackColor = System.Drawing.Color.Transparent;
            this.groupBox2.Controls.Add(this.txtTotal);
            this.groupBox2.Controls.Add(this.txtFreight);
            this.groupBox2.Controls.Add(this.txtSub);
            this.groupBox2.Controls.Add(this.label11);
            this.groupBox2.Controls.Add(this.label10);
            this.groupBox2.Controls.Add(this.label9);
            this.groupBox2.ForeColor = System.Drawing.Color.Black;
            this.groupBox2.Location = new System.Drawing.Point(491, 310);
            this.groupBox2.Name = "groupBox2";
            this.groupBox2.Size = new System.Drawing.Size(180, 85);
            this.groupBox2.TabIndex = 15;
            this.groupBox2.TabStop = false;
            // 
            // txtTotal
            // 
            this.txtTotal.Anchor = System.Windows.Forms.AnchorStyles.Right;
            this.txtTotal.BackColor = System.Drawing.Color.LightGray;
            this.txtTotal.Location = new System.Drawing.Point(85, 63);
            this.txtTotal.Name = "txtTotal";
            this.txtTotal.ReadOnly = true;
            this.txtTotal.Size = new System.Drawing.Size(86, 20);
            this.txtTotal.TabIndex = 5;
            // 
            // txtFreight
            // 
            this.txtFreight.Anchor = System.Windows.Forms.AnchorStyles.Right;
            this.txtFreight.Location = new System.Drawing.Point(85, 37);
            this.txtFreight.Name = "txtFreight";
            this.txtFreight.Size = new System.Drawing.Size(86, 20);
            this.txtFreight.TabIndex = 6;
            // 
            // txtSub
            // 
            this.txtSub.Anchor = System.Windows.Forms.AnchorStyles.Right;
            this.txtSub.BackColor = System.Drawing.Color.LightGray;
            this.txtSub.Location = new System.Drawing.Point(85, 11);
            this.txtSub.Name = "txtSub";
            this.txtSub.ReadOnly = true;
            this.txtSub.Size = new System.Drawing.Size(86, 20);
            this.txtSub.TabIndex = 7;
            // 
            // label11
            // 
            this.label11.Anchor = System.Windows.Forms.AnchorStyles.Right;
            this.label11.AutoSize = true;
            this.label11.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label11.ForeColor = System.Drawing.Color.Navy;
            this.label11.Location = new System.Drawing.Point(30, 66);
            this.label11.Name = "label11";
            this.label11.Size = new System.Drawing.Size(37, 15);
            this.label11.TabIndex = 2;
            this.label11.Text = "Total:";
            // 
            // label10
            // 
            this.label10.Anchor = System.Windows.Forms.AnchorStyles.Right;
            this.label10.AutoSize = true;
            this.label10.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label10.ForeColor = System.Drawing.Color.Navy;
            this.label10.Location = new System.Drawing.Point(30, 40);
            this.label10.Name = "label10";
            this.label10.Size = new System.Drawing.Size(49, 15);
            this.label10.TabIndex = 3;
            this.label10.Text = "Freight:";
            // 
            // label9
            // 
            this.label9.Anchor = System.Windows.Forms.AnchorStyles.Right;
            this.label9.AutoSize = true;
            this.label9.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label9.ForeColor = System.Drawing.Color.Navy;
            this.label9.Location = new System.Drawing.Point(30, 14);
            this.label9.Name = "label9";
            this.label9.Size = new System.Drawing.Size(57, 15);
            this.label9.TabIndex = 4;
            this.label9.Text = "Subtotal:";
            // 
            // txtShipTo
            // 
            this.txtShipTo.BackColor = System.Drawing.Color.White;
            this.txtShipTo.Location = new System.Drawing.Point(435, 6);
            this.txtShipTo.Name = "txtShipTo";
            this.txtShipTo.Size = new System.Drawing.Size(237, 20);
            this.txtShipTo.TabIndex = 16;
            // 
            // btnCancel
            // 
            this.btnCancel.Location = new System.Drawing.Point(607, 413);
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.Size = new System.Drawing.Size(64, 21);
            this.btnCancel.TabIndex = 17;
            this.btnCancel.Text = "Cancel";
            this.btnCancel.UseVisualStyleBackColor = true;
            // 
            // txtBillRegion
            // 
            this.txtBillRegion.BackColor = System.Drawing.Color.LightGray;
            this.txtBillRegion.Location = new System.Drawing.Point(136, 75);
            this.txtBillRegion.Name = "txtBillRegion";
            this.txtBillRegion.ReadOnly = true;
            this.txtBillRegion.Size = new System.Drawing.Size(76, 20);
            this.txtBillRegion.TabIndex = 2;
            // 
            // txtBillPostalCode
            // 
            this.txtBillPostalCode.BackColor = System.Drawing.Color.LightGray;
            this.txtBillPostalCode.Location = new System.Drawing.Point(217, 75);
            this.txtBillPostalCode.Name = "txtBillPostalCode";
            this.txtBillPostalCode.ReadOnly = true;
            this.txtBillPostalCode.Size = new System.Drawing.Size(76, 20);
            this.txtBillPostalCode.TabIndex = 2;
            // 
            // txtBillCountry
            // 
            this.txtBillCountry.BackColor = System.Drawing.Color.LightGray;
            this.txtBillCountry.Location = new System.Drawing.Point(173, 101);
            this.txtBillCountry.Name = "txtBillCountry";
            this.txtBillCountry.ReadOnly = true;
            this.txtBillCountry.Size = new System.Drawing.Size(120, 20);
            this.txtBillCountry.TabIndex = 2;
            // 
            // txtShipCity
            // 
            this.txtShipCity.BackColor = System.Drawing.Color.White;
            this.txtShipCity.Location = new System.Drawing.Point(435, 75);
            this.txtShipCity.Name = "txtShipCity";
            this.txtShipCity.Size = new System.Drawing.Size(76, 20);
            this.txtShipCity.TabIndex = 2;
            // 
            // txtShipRegion
            // 
            this.txtShipRegion.BackColor = System.Drawing.Color.White;
            this.txtShipRegion.Location = new System.Drawing.Point(516, 75);
            this.txtShipRegion.Name = "txtShipRegion";
            this.txtShipRegion.Size = new System.Drawing.Size(76, 20);
            this.txtShipRegion.TabIndex = 2;
            // 
            // txtShipPostalCode
            // 
            this.txtShipPostalCode.BackColor = System.Drawing.Color.White;
            this.txtShipPostalCode.Location = new System.Drawing.Point(596, 75);
            this.txtShipPostalCode.Name = "txtShipPostalCode";
            this.txtShipPostalCode.Size = new System.Drawing.Size(76, 20);
            this.txtShipPostalCode.TabIndex = 2;
            // 
            // txtShipCountry
            // 
            this.txtShipCountry.BackColor = System.Drawing.Color.White;
            this.txtShipCountry.Location = new System.Drawing.Point(553, 101);
            this.txtShipCountry.Name = "txtShipCountry";
            this.txtShipCountry.Size = new System.Drawing.Size(120, 20);
            this.txtShipCountry.TabIndex = 2;
            // 
            // btnOK
            // 
            this.btnOK.Location = new System.Drawing.Point(537, 413);
            this.btnOK.Name = "btnOK";
            this.btnOK.Size = new System.Drawing.Size(64, 21);
            this.btnOK.TabIndex = 17;
            this.btnOK.Text = "OK";
            this.btnOK.UseVisualStyleBackColor = true;
            // 
            // labelOrderID
            // 
            this.labelOrderID.BackColor = System.Drawing.Color.LightGray;
            this.labelOrderID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.labelOrderID.Location = new System.Drawing.Point(69, 186);
            this.labelOrderID.Name = "labelOrderID";
            this.labelOrderID.Size = new System.Drawing.Size(62, 21);
            this.labelOrderID.TabIndex = 18;
            // 
            // dateShipped
            // 
            this.dateShipped.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dateShipped.Location = new System.Drawing.Point(588, 186);
            this.dateShipped.Name = "dateShipped";
            this.dateShipped.Size = new System.Drawing.Size(83, 20);
            this.dateShipped.TabIndex = 10;
            // 
            // btnPrint
            // 
            this.btnPrint.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnPrint.ForeColor = System.Drawing.Color.Navy;
            this.btnPrint.Image = global::FpWinEntry.Properties.Resources._07_16_;
            this.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.btnPrint.Location = new System.Drawing.Point(10, 413);
            this.btnPrint.Name = "btnPrint";
            this.btnPrint.Size = new System.Drawing.Size(112, 21);
            this.btnPrint.TabIndex = 13;
            this.btnPrint.Text = "Print Invoice";
            this.btnPrint.UseVisualStyleBackColor = true;
            // 
            // Orders
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.White;
            this.ClientSize = new System.Drawing.Size(678, 536);
            this.Controls.Add(this.labelOrderID);
            this.Controls.Add(this.btnOK);
            this.Controls.Add(this.btnCancel);
            this.Controls.Add(this.txtShipTo);
            this.Controls.Add(this.groupBox2);
            this.Controls.Add(this.groupBox1);
            this.Controls.Add(this.toolStrip1);
            this.Controls.Add(this.btnPrint);
            this.Controls.Add(this.listSpread);
            this.Controls.Add(this.dateShipped);
            this.Controls.Add(this.dateRequired);
            this.Controls.Add(this.dateOrder);
            this.Controls.Add(this.label8);
            this.Controls.Add(this.label7);
            this.Controls.Add(this.label6);
            this.Controls.Add(this.label5);
            this.Controls.Add(this.salesCombo);
            this.Controls.Add(this.label3);
            this.Controls.Add(this.txtShipCountry);
            this.Controls.Add(this.txtBillCountry);
            this.Controls.Add(this.txtShipPostalCode);
            this.Controls.Add(this.txtBillPostalCode);
            this.Controls.Add(this.txtShipRegion);
            this.Controls.Add(this.txtBillRegion);
            this.Controls.Add(this.txtShipCity);
            this.Controls.Add(this.txtBillCity);
            this.Controls.Add(this.txtShipAddress);
            this.Controls.Add(this.txtBillAddress);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.billCombo);
            this.Controls.Add(this.label1);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Name = "Orders";
            this.Text = "Order Details";
            ((System.ComponentModel.ISupportInitialize)(this.listSpread)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.listSpread_Sheet1)).EndInit();
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.groupBox2.ResumeLayout(false);
            this.groupBox2.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        #endregion


    }
}
