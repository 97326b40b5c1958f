/*
 * Shows the orders table in a spreadsheet grid inside an MDI child window and routes toolbar,
 * context-menu and grid events to add, edit, delete, search, print, sort, group and column-layout
 * actions. The constructor loads all orders into dtOrders and wires handlers, then OnLoad binds
 * the grid and starts counting rows for the status bar. Each rebind resets the sheet and rebuilds
 * the same layout: a hidden image "Flag" column at index 0, the bound order fields from index 1,
 * and one trailing extra column. The header menu, grouping and column menu actions all act on
 * activePosition, which a header click fills in. The search box reloads dtOrders from the database
 * through a timer.
 */
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Collections.Generic;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Model;
using FarPoint.Excel;
using FarPoint.Win.Spread.Print;
using FarPoint.Win.Spread.OutlineBar;
using FarPoint.Win;
using FpWinEntry.Properties;
namespace FarPoint.Demo
{
    public partial class DataTemplate : Form,ISkinSupport
    {

        /// <summary>
        /// Checked before dropping a grouped model in showInGroupsToolStripMenuItem_Click; this
        /// class never assigns it, so it keeps its default value.
        /// </summary>
        private GroupMode groupMode;
        /// <summary>
        /// The table the grid binds to and the edit and add forms receive; the search reload
        /// replaces it with a new table.
        /// </summary>
        private DataTable dtOrders;
        /// <summary>
        /// Row and column of the last header click inside the data columns; the sort, group,
        /// best-fit and remove-column menu items act on this column.
        /// </summary>
        private ActivePosition activePosition = new ActivePosition(0, 0);
        /// <summary>
        /// Milliseconds counted by timer1_Tick since the last keystroke in the search box, reset to
        /// zero on each change.
        /// </summary>
        private int time;

        /// <summary>
        /// InitDataTables must run before InitializeSpread and OnLoad, because binding reads
        /// dtOrders.
        /// </summary>
        public DataTemplate(Form parent)
        {
            InitializeComponent();
            tstxtSearch.TextBox.MinimumSize = tstxtSearch.Size;
            InitDataTables();
            AddEventHandlers();
            InitializeSpread();
            MdiParent = parent;
        }

        
        /// <summary>
        /// Setting OrderID as the primary key is what lets tsbtnDel_Click find a row with Rows.Find
        /// by order id.
        /// </summary>
        private void InitDataTables()
        {
            dtOrders = FarPoint.Demo.FpNorthWind.Orders.SelectAll();
            dtOrders.PrimaryKey = new DataColumn[] { dtOrders.Columns["OrderID"] };
           
        }


        /// <summary>
        /// Binding happens at load rather than in the constructor, so the grid is built once the
        /// form has a binding context for the CurrencyManager lookup below.
        /// </summary>
        protected override void OnLoad(EventArgs e)
        {
            PerformDataBinding();
            StatusBarInvalidate(dtOrders.Rows.Count);
            // The currency manager for dtOrders reports added and deleted rows, which keeps the
            // status-bar count current after edits made through the grid or the order forms.
            CurrencyManager cm = (CurrencyManager)this.listSpread.BindingContext[dtOrders];
            cm.ListChanged += new ListChangedEventHandler(currencyManager_ListChanged);
        }



      
        
        /// <summary>
        /// Called both from the constructor and at the start of every PerformDataBinding, so the
        /// Reset wipes any previous columns, binding and grouping before styling is applied again.
        /// </summary>
        protected virtual void InitializeSpread()
        {
            listSpread.ActiveSheet.Reset();
            listSpread.ActiveSheet.OperationMode = OperationMode.RowMode;
            
            listSpread.ActiveSheet.AllowGroup = true;
            listSpread.ActiveSheet.GroupBarBackColor = Color.FromArgb(227, 239, 255);
            listSpread.InterfaceRenderer = null;
            listSpread.ActiveSheet.GrayAreaBackColor = Color.FromArgb(227, 239, 255);
            listSpread.ActiveSheet.RowHeader.Visible = false;
            listSpread.VerticalScrollBar.Buttons = ScrollBarButtons.Up | ScrollBarButtons.Down | ScrollBarButtons.Page;
            listSpread.FocusRenderer = new MyFocusIndicator() ;
          
        }

     

        /// <summary>
        /// Builds the grid layout from scratch. With ColumnCount 13, columns 0 to 11 bind to fields
        /// and column 12 is unbound; inserting "Flag" at index 0 shifts them to 1 to 12 and 13, and
        /// AddColumns then appends one more, giving 15 columns.
        /// </summary>
        private void PerformDataBinding()
        {
            this.InitializeSpread();

            listSpread.ActiveSheet.DataSource = dtOrders;

            listSpread.ActiveSheet.ColumnCount = 13;
            listSpread.ActiveSheet.BindDataColumn(0, "OrderID");
            listSpread.ActiveSheet.BindDataColumn(1, "Customer");
            listSpread.ActiveSheet.BindDataColumn(2, "ShipName");
            listSpread.ActiveSheet.BindDataColumn(3, "ShipAddress");
            listSpread.ActiveSheet.BindDataColumn(4, "ShipCity");
            listSpread.ActiveSheet.BindDataColumn(5, "ShipRegion");
            listSpread.ActiveSheet.BindDataColumn(6, "ShipPostalCode");
            listSpread.ActiveSheet.BindDataColumn(7, "ShipCountry");
            listSpread.ActiveSheet.BindDataColumn(8, "Freight");
            listSpread.ActiveSheet.BindDataColumn(9, "OrderDate");
            listSpread.ActiveSheet.BindDataColumn(10, "RequiredDate");
            listSpread.ActiveSheet.BindDataColumn(11, "ShippedDate");
           
            // The tags act as column keys: the string indexers such as Columns["OrderID"] used
            // elsewhere in this class find columns by these values, so the indexes stay right
            // after columns shift.
            listSpread.ActiveSheet.Columns[0].Tag = "OrderID";
            listSpread.ActiveSheet.Columns[1].Tag = "Customer";
            listSpread.ActiveSheet.Columns[2].Tag = "ShipName";
            listSpread.ActiveSheet.Columns[3].Tag = "ShipAddress";
            listSpread.ActiveSheet.Columns[4].Tag = "ShipCity";
            listSpread.ActiveSheet.Columns[5].Tag = "ShipRegion";
            listSpread.ActiveSheet.Columns[6].Tag = "ShipPostalCode";
            listSpread.ActiveSheet.Columns[7].Tag = "ShipCountry";
            listSpread.ActiveSheet.Columns[8].Tag = "Freight";
            listSpread.ActiveSheet.Columns[9].Tag = "OrderDate";
            listSpread.ActiveSheet.Columns[10].Tag = "RequiredDate";
            listSpread.ActiveSheet.Columns[11].Tag = "ShippedDate";




            // Widths are measured now, while the bound data is in place, so each column fits its
            // longest value.
            listSpread.ActiveSheet.Columns[0].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(0);
            listSpread.ActiveSheet.Columns[1].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(1);
            listSpread.ActiveSheet.Columns[2].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(2);
            listSpread.ActiveSheet.Columns[3].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(3);
            listSpread.ActiveSheet.Columns[4].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(4);
            listSpread.ActiveSheet.Columns[5].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(5);
            listSpread.ActiveSheet.Columns[6].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(6);
            listSpread.ActiveSheet.Columns[7].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(7);
            listSpread.ActiveSheet.Columns[8].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(8);
            listSpread.ActiveSheet.Columns[9].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(9);
            listSpread.ActiveSheet.Columns[10].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(10);
            listSpread.ActiveSheet.Columns[11].Width = listSpread.ActiveSheet.GetPreferredColumnWidth(11);

            // Inserting at 0 moves every bound column, with its tag and width, one place to the
            // right.
            this.listSpread.ActiveSheet.Columns.Add(0, 1);
            this.listSpread.ActiveSheet.ColumnHeader.Cells[0, 0].Text = " ";
            this.listSpread.ActiveSheet.Columns[0].Tag = "Flag";

            // Keeps the flag column fixed at the left while the rest scroll sideways.
            this.listSpread.ActiveSheet.FrozenColumnCount = 1;

            this.listSpread.ActiveSheet.AddColumns(listSpread.ActiveSheet.ColumnCount, 1);

            


            // The flag column stays hidden until tsbtnEdit_Click shows it to mark the row being
            // edited.
            this.listSpread.ActiveSheet.Columns[0].Width = 25;
            this.listSpread.ActiveSheet.Columns[0].Resizable = false;
            this.listSpread.ActiveSheet.Columns[0].Visible = false;

            this.listSpread.ActiveSheet.Columns[0].Border = new LineBorder(Color.Black, 1, false, false, true, false);
            ImageCellType z =new ImageCellType();
            this.listSpread.ActiveSheet.Columns[0].CellType = z ;
            
        }

     
        /// <summary>
        /// Wires every toolbar, menu, grid and timer event; all twelve "Arrange By" items share
        /// groupMenuItem_Click, which tells them apart by sender.
        /// </summary>
        internal virtual void AddEventHandlers()
        {
            this.listSpread.CellClick += new CellClickEventHandler(this.listSpread_CellClick);
            this.tsbtnAdd.Click += new EventHandler(tsbtnAdd_Click);
            this.tsbtnEdit.Click += new EventHandler(tsbtnEdit_Click);
            this.tsbtnDel.Click += new EventHandler(tsbtnDel_Click);
            this.listSpread.CellDoubleClick += new CellClickEventHandler(listSpread_CellDoubleClick);
            this.tsbtnPrint.Click += new EventHandler(tsbtnPrint_Click);
            this.sortAsscendingToolStripMenuItem.Click += new EventHandler(sortAsscendingToolStripMenuItem_Click);
            this.sortDescendingToolStripMenuItem.Click += new EventHandler(sortDescendingToolStripMenuItem_Click);
            this.groupByBoxToolStripMenuItem.Click += new EventHandler(groupByBoxToolStripMenuItem_Click);
            this.bestFitToolStripMenuItem.Click += new EventHandler(bestFitToolStripMenuItem_Click);
            this.removeThisToolStripMenuItem.Click += new EventHandler(removeThisToolStripMenuItem_Click);
            this.groupByThisFieldToolStripMenuItem.Click += new EventHandler(groupByThisFieldToolStripMenuItem_Click);
            this.showInGroupsToolStripMenuItem.Click += new EventHandler(showInGroupsToolStripMenuItem_Click);
            this.tstxtSearch.TextChanged +=new EventHandler(tstxtSearch_TextChanged);
            this.customizeCurrentViewToolStripMenuItem.Click +=new EventHandler(customizeCurrentViewToolStripMenuItem_Click);
            this.toolStripMenuItemCustomer.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemShipRegion.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemShipPostalCode.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemShippedDate.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemShipName.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemShipCountry.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemShipCity.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemShipAddress.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemRequiredDate.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemOrderID.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemOrderDate.Click += new EventHandler(groupMenuItem_Click);
            this.toolStripMenuItemFreight.Click += new EventHandler(groupMenuItem_Click);
            this.menuItemEdit.Click += new EventHandler(menuItemEdit_Click);
            this.menuItemDel.Click += new EventHandler(menuItemDel_Click);
            this.timer1.Tick += new EventHandler(timer1_Tick);
          
        }

        /// <summary>
        /// Gives a short pause before searching: a keystroke sets time to 0, so the first tick only
        /// adds the interval, and the second tick sees time above 0, stops the timer and reloads. A
        /// keystroke in between resets time, so the reload happens two ticks after the last
        /// keystroke.
        /// </summary>
        private void timer1_Tick(object sender, EventArgs e)
        {
            if (time > 0)
            {
                timer1.Stop();
                // Replaces dtOrders with the filtered table; the primary key must be set again so
                // row lookup by order id keeps working on the new table.
                dtOrders = FarPoint.Demo.FpNorthWind.Orders.Select(tstxtSearch.Text);
                dtOrders.PrimaryKey = new DataColumn[] { dtOrders.Columns["OrderID"] };
                PerformDataBinding();
                // The rebinding drops any grouping, and the count follows the new table.
                ClearGroups();
                showInGroupsToolStripMenuItem.Checked = false;
                StatusBarInvalidate(dtOrders.Rows.Count);
                ((CurrencyManager)this.listSpread.BindingContext[dtOrders]).ListChanged += new ListChangedEventHandler(currencyManager_ListChanged);
               
            }
            time += timer1.Interval;
        }


        /// <summary>
        /// Unchecks every "Arrange By" field item so that at most one stays checked after a
        /// regrouping.
        /// </summary>
        private void ClearGroups()
        {

            this.toolStripMenuItemCustomer.Checked = false;
            this.toolStripMenuItemFreight.Checked = false;
            this.toolStripMenuItemOrderDate.Checked = false;
            this.toolStripMenuItemOrderID.Checked = false;
            this.toolStripMenuItemRequiredDate.Checked = false;
            this.toolStripMenuItemShipAddress.Checked = false;
            this.toolStripMenuItemShipCity.Checked = false;
            this.toolStripMenuItemShipCountry.Checked = false;
            this.toolStripMenuItemShipName.Checked = false;
            this.toolStripMenuItemShippedDate.Checked = false;
            this.toolStripMenuItemShipPostalCode.Checked = false;
            this.toolStripMenuItemShipRegion.Checked = false;
        
        }
        /// <summary>
        /// Each branch groups by the column whose tag matches the clicked item's field and checks
        /// that item; the "Show In Groups" item is then checked to match.
        /// </summary>
        private void groupMenuItem_Click(object sender, EventArgs e)
        {
            ClearGroups();
            if (sender == toolStripMenuItemCustomer)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["Customer"].Index);
                toolStripMenuItemCustomer.Checked = true;
            }
            else if (sender == toolStripMenuItemOrderID)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["OrderID"].Index);
       
                toolStripMenuItemOrderID.Checked = true;
            }
            else if (sender == toolStripMenuItemFreight)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["Freight"].Index);
                
               
                toolStripMenuItemFreight.Checked = true;
            }
            else if (sender == toolStripMenuItemOrderDate)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["OrderDate"].Index);
              
                toolStripMenuItemOrderDate.Checked = true;
            }
            else if (sender == toolStripMenuItemRequiredDate)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["RequiredDate"].Index);
                
                toolStripMenuItemRequiredDate.Checked = true;
            }
            else if (sender == toolStripMenuItemShipAddress)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["ShipAddress"].Index);
                
                toolStripMenuItemShipAddress.Checked = true;
            }
            else if (sender == toolStripMenuItemShipCity)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["ShipCity"].Index);
                
                toolStripMenuItemShipCity.Checked = true;
            }
            else if (sender == toolStripMenuItemShipCountry)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["ShipCountry"].Index);
               
                toolStripMenuItemShipCountry.Checked = true;
            }
            else if (sender == this.toolStripMenuItemShipName)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["ShipName"].Index);
               
                toolStripMenuItemShipName.Checked = true;
            }
            else if (sender == toolStripMenuItemShippedDate)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["ShippedDate"].Index);
               
                toolStripMenuItemShippedDate.Checked = true;
            }
            else if (sender == toolStripMenuItemShipPostalCode)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["ShipPostalCode"].Index);
                toolStripMenuItemShipPostalCode.Checked = true;

            }
            else if (sender == this.toolStripMenuItemShipRegion)
            {
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["ShipRegion"].Index);
               
                toolStripMenuItemShipRegion.Checked = true;
            }
            showInGroupsToolStripMenuItem.Checked = true;
         
           
        }
        /// <summary>
        /// Opens a print preview with the print dialog, bordered and centered horizontally with a
        /// top margin of 25, then prints the active sheet with those settings.
        /// </summary>
        private void tsbtnPrint_Click(object sender, EventArgs e)
        {
            PrintInfo pi = new PrintInfo();
            pi.Preview = true;
            pi.ShowBorder = true;
            pi.Centering = Centering.Horizontal;
            pi.Margin.Top = 25;
            pi.ShowPrintDialog = true;
            this.listSpread.ActiveSheet.PrintInfo = pi;
            this.listSpread.PrintSheet(listSpread.ActiveSheet);
        }

        /// <summary>
        /// Double-clicking a cell runs the same code as the Edit button, on the row that the click
        /// made active.
        /// </summary>
        private void listSpread_CellDoubleClick(object sender, CellClickEventArgs e)
        {
            this.tsbtnEdit.PerformClick();
        }

        private void menuItemDel_Click(object sender, EventArgs e)
        {
            this.tsbtnDel.PerformClick();
        }

        private void menuItemEdit_Click(object sender, EventArgs e)
        {
            this.tsbtnEdit.PerformClick();
        }

        /// <summary>
        /// Only row additions and deletions change the label; other list changes leave it alone.
        /// </summary>
        private void currencyManager_ListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.ItemDeleted)
            {
                // The deleted row leaves the table's Rows only after this event; the list's count is already right.
                StatusBarInvalidate(((CurrencyManager)sender).Count);
            }
            else if (e.ListChangedType == ListChangedType.ItemAdded)
            {
                this.StatusBarInvalidate(dtOrders.Rows.Count);
            }
        }


       
        /// <summary>
        /// Needs a selection and an OK in the confirmation box. The order id is read from the
        /// active row's column tagged OrderID, wherever that column has been moved.
        /// </summary>
        private void tsbtnDel_Click(object sender, EventArgs e)
        {
            if (listSpread.ActiveSheet.SelectionCount > 0 && MessageBox.Show("You are about to delete a record. This operation cannot be restored. \r\nAre you sure to continue?", "Please confirm", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) == DialogResult.OK)
            {
                try
                {
                    int orderid = Convert.ToInt32(listSpread.ActiveSheet.Cells[listSpread.ActiveSheet.ActiveRowIndex, listSpread.ActiveSheet.Columns["OrderID"].Index].Value);

                    // The row leaves the bound table first, so the grid and the status bar update
                    // at once. The database calls then delete the order's detail rows before the
                    // order itself.
                    dtOrders.Rows.Remove(dtOrders.Rows.Find(orderid));
                    FarPoint.Demo.FpNorthWind.OrderDetails.Delete(orderid);
                    FarPoint.Demo.FpNorthWind.Orders.Delete(orderid);
                }
                catch (Exception)
                {
                }
                

            }
        }

        /// <summary>
        /// Sorts the labels of columns 1 through ColumnCount-2 into visible and hidden lists,
        /// skipping the flag column and the trailing extra column, then opens Customizer with both
        /// lists and the grid, modal and centered on this form.
        /// </summary>
        private void customizeCurrentViewToolStripMenuItem_Click(object sender, EventArgs e)
        {
            System.Collections.ArrayList visibleColumns = new ArrayList();
            System.Collections.ArrayList inVisibleColumns = new ArrayList();
            for (int i = 1; i < listSpread.ActiveSheet.ColumnCount-1; i++)
            {
                if (listSpread.ActiveSheet.Columns[i].Visible)
                {
                    visibleColumns.Add(listSpread.ActiveSheet.Columns[i].Label); 
                }
                else
                {
                    inVisibleColumns.Add(listSpread.ActiveSheet.Columns[i].Label); 
                }
            }
            Customizer myDlg = new Customizer((string[])inVisibleColumns.ToArray(typeof(string)), (string[])visibleColumns.ToArray(typeof(string)),this.listSpread);
            myDlg.StartPosition = FormStartPosition.CenterParent;
            myDlg.ShowDialog(this);
        }

        /// <summary>
        /// Restarting the timer and zeroing time on every keystroke delays the reload until typing
        /// pauses; see timer1_Tick.
        /// </summary>
        private void tstxtSearch_TextChanged(object sender, EventArgs e)
        {
            timer1.Start();
            this.time =0;
        }

        /// <summary>
        /// Marks the active row by putting the edit-button image into its flag cell, first showing
        /// the flag column if it is hidden. It then opens an Orders form in edit mode with the
        /// shared table and the row's OrderID.
        /// </summary>
        private void tsbtnEdit_Click(object sender, EventArgs e)
        {
            if (listSpread.ActiveSheet.SelectionCount > 0)
            {
                if (!this.listSpread.ActiveSheet.Columns["Flag"].Visible)
                {
                   this.listSpread.ActiveSheet.Columns[0].Visible = true;
                }
                this.listSpread.ActiveSheet.Cells[listSpread.ActiveSheet.ActiveRowIndex, this.listSpread.ActiveSheet.Columns["Flag"].Index].Value = FpWinEntry.Properties.Resources._04_41_;
                int orderid = Convert.ToInt32(listSpread.ActiveSheet.Cells[listSpread.ActiveSheet.ActiveRowIndex, this.listSpread.ActiveSheet.Columns["OrderID"].Index].Value);
                // The form is shown modeless with the same MDI parent, so the list stays usable
                // while it is open.
                Orders editDlg = new Orders(MdiParent,ActionType.Edit, dtOrders, orderid);
 
                editDlg.Show();
            }
        }

    
        /// <summary>
        /// Opens an Orders form in add mode; -1 is passed where edit passes a real order id.
        /// </summary>
        private void tsbtnAdd_Click(object sender, EventArgs e)
        {
            
            Orders addDlg = new Orders(MdiParent,ActionType.Add, dtOrders, -1);
            addDlg.Show();
        }

       /// <summary>
       /// Toggles grouping. When grouping is on, it clears the field checks and, if the grouped
       /// model still wraps the original one, puts the original model back. When grouping is off,
       /// it groups by OrderID. The Checked flag is flipped last to record the new state.
       /// </summary>
       private void showInGroupsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            
            IGroupSupport oldModel = listSpread.ActiveSheet.Models.Data as IGroupSupport;
            if (this.showInGroupsToolStripMenuItem.Checked)
            {
                ClearGroups();
                if (oldModel != null && this.groupMode == GroupMode.DataModel)
                {
                    listSpread.ActiveSheet.Models.Data = oldModel.TargetModel;
                }
            }

            else
            {
                toolStripMenuItemOrderID.Checked = true;
                GroupBySingleColumn(listSpread.ActiveSheet.Columns["OrderID"].Index);

            }
            showInGroupsToolStripMenuItem.Checked = !showInGroupsToolStripMenuItem.Checked;


        }

        private void groupByThisFieldToolStripMenuItem_Click(object sender, EventArgs e)
        {
            GroupBySingleColumn(this.activePosition.Column);
        }
       
        /// <summary>
        /// Wraps the sheet's data model in a GroupDataModel the first time only and reuses it
        /// later. Grouping again with a single ascending SortInfo replaces any earlier grouping, so
        /// rows are grouped by one column at a time.
        /// </summary>
        private void GroupBySingleColumn(int cIndex)
        {
            IGroupSupport model = listSpread.ActiveSheet.Models.Data as IGroupSupport;
            if (model == null)
            {
                model = new GroupDataModel(listSpread.ActiveSheet.Models.Data);
                listSpread.ActiveSheet.Models.Data = (ISheetDataModel)model;
            }
            GroupDataModel groupModel = (GroupDataModel)listSpread.ActiveSheet.Models.Data;
            groupModel.Group(new SortInfo[] { new SortInfo(cIndex, true) });
        }

        /// <summary>
        /// Only hides the column; it stays in the sheet, so the customizer lists it as hidden and
        /// can show it again.
        /// </summary>
        private void removeThisToolStripMenuItem_Click(object sender, EventArgs e)
        {            
            this.listSpread.ActiveSheet.Columns[this.activePosition.Column].Visible = false;
        }

        /// <summary>
        /// Sizes the column to its preferred width for the last header clicked.
        /// </summary>
        private void bestFitToolStripMenuItem_Click(object sender, EventArgs e)
        {

            this.listSpread.ActiveSheet.Columns[this.activePosition.Column].Width = this.listSpread.ActiveSheet.GetPreferredColumnWidth(this.activePosition.Column, false);
        }

        /// <summary>
        /// Flips the group bar and column moving together, so the two stay in step as long as they
        /// start in the same state.
        /// </summary>
        private void groupByBoxToolStripMenuItem_Click(object sender, EventArgs e)
        {
            this.listSpread.ActiveSheet.GroupBarVisible = !this.listSpread.ActiveSheet.GroupBarVisible;
            this.listSpread.AllowColumnMove = !this.listSpread.AllowColumnMove;
        }

        /// <summary>
        /// Sorts the clicked column descending and shows the sort indicator; the ascending handler
        /// below differs only in its direction flag.
        /// </summary>
        private void sortDescendingToolStripMenuItem_Click(object sender, EventArgs e)
        {
            this.listSpread.ActiveSheet.AutoSortColumn(this.activePosition.Column, false, true);
        }

        private void sortAsscendingToolStripMenuItem_Click(object sender, EventArgs e)
        {
            this.listSpread.ActiveSheet.AutoSortColumn(this.activePosition.Column, true, true);
        }

        /// <summary>
        /// Picks the form's context menu from the click. A header click on a data column, which
        /// excludes the flag column and the last column, records the position and uses the header
        /// menu. A data-cell click makes that row active, selects the whole row and uses the data
        /// menu. Any other click clears the menu.
        /// </summary>
        private void listSpread_CellClick(object sender, CellClickEventArgs e)
        {
            if (e.ColumnHeader && e.Column > 0 && this.listSpread.ActiveSheet.ColumnCount - 1 > e.Column)
            {
                activePosition.Row = e.Row;
                activePosition.Column = e.Column;
                this.ContextMenuStrip = headercontextMenuStrip;

            }
            else if (e.Column >= 0 && e.Row >= 0 && !e.RowHeader && !e.ColumnHeader)
            {
                this.listSpread.ActiveSheet.ActiveRowIndex = e.Row;
               this.listSpread.ActiveSheet.AddSelection(e.Row, 0, 1, this.listSpread.ActiveSheet.ColumnCount);
                this.ContextMenuStrip = this.dataAreaContextMenuStrip;
            }
            else
                this.ContextMenuStrip = null;
        }

        /// <summary>
        /// Writes the count as "N items were listed." on the bottom label.
        /// </summary>
        private void StatusBarInvalidate(int itemCount)
        {
            this.toolStripLabel2.Text = itemCount.ToString() + " items were listed.";
        }

        /// <summary>
        /// Implements ISkinSupport as a no-op, so the colors set in InitializeSpread stay as they
        /// are.
        /// </summary>
        public virtual void ApplySpreadSkin(SpreadSkin skin)
        {
            ;
        }

        public virtual void ApplySheetSkin(SheetSkin skin)
        {
            ;
        }

        private void tstxtSearch_Click(object sender, EventArgs e)
        {

        }
    }
}

/// <summary>
/// Holds the row and column of the last header click, read by the column menu handlers in
/// DataTemplate.
/// </summary>
public class ActivePosition
{
    public ActivePosition(int row, int column)
    {
        this.Row = row;
        this.Column = column;
    }
    public int Column;
    public int Row;
}
