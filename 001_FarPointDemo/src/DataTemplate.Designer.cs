namespace FarPoint.Demo
{
    partial class DataTemplate
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modified
        /// the contents of this method with the code editor.
        /// </summary>
        public virtual void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(DataTemplate));
            this.tabpageDetails = new System.Windows.Forms.TabPage();
            this.toolStrip1 = new System.Windows.Forms.ToolStrip();
            this.tsbtnAdd = new System.Windows.Forms.ToolStripButton();
            this.tsbtnEdit = new System.Windows.Forms.ToolStripButton();
            this.tsbtnDel = new System.Windows.Forms.ToolStripButton();
            this.tstxtSearch = new System.Windows.Forms.ToolStripTextBox();
            this.tsbtnSearch = new System.Windows.Forms.ToolStripButton();
            this.toolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            this.tsbtnPrint = new System.Windows.Forms.ToolStripButton();
            this.toolStrip2 = new System.Windows.Forms.ToolStrip();
            this.toolStripLabel2 = new System.Windows.Forms.ToolStripLabel();
            this.headercontextMenuStrip = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.arrangeByToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemOrderID = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemCustomer = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemFreight = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemOrderDate = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemRequiredDate = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemShippedDate = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemShipName = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemShipAddress = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemShipCity = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemShipRegion = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemShipPostalCode = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItemShipCountry = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator6 = new System.Windows.Forms.ToolStripSeparator();
            this.showInGroupsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            this.sortAsscendingToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.sortDescendingToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            this.groupByThisFieldToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.groupByBoxToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator3 = new System.Windows.Forms.ToolStripSeparator();
            this.removeThisToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.bestFitToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.formatColumnToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator4 = new System.Windows.Forms.ToolStripSeparator();
            this.customizeCurrentViewToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.dataAreaContextMenuStrip = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.menuItemEdit = new System.Windows.Forms.ToolStripMenuItem();
            this.menuItemDel = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator7 = new System.Windows.Forms.ToolStripSeparator();
            this.listSpread = new FarPoint.Win.Spread.FpSpread();
            this.listSpread_Sheet1 = new FarPoint.Win.Spread.SheetView();
            this.timer1 = new System.Windows.Forms.Timer(this.components);
            this.toolStrip1.SuspendLayout();
            this.toolStrip2.SuspendLayout();
            this.headercontextMenuStrip.SuspendLayout();
            this.dataAreaContextMenuStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.listSpread)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.listSpread_Sheet1)).BeginInit();
            this.SuspendLayout();
            // 
            // tabpageDetails
            // 
            this.tabpageDetails.BackColor = System.Drawing.SystemColors.Control;
            this.tabpageDetails.Location = new System.Drawing.Point(4, 23);
            this.tabpageDetails.Name = "tabpageDetails";
            this.tabpageDetails.Padding = new System.Windows.Forms.Padding(3);
            this.tabpageDetails.Size = new System.Drawing.Size(617, 554);
            this.tabpageDetails.TabIndex = 1;
            this.tabpageDetails.Text = "tabPage2";
            // 
            // toolStrip1
            // 
            this.toolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden;
            this.toolStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.tsbtnAdd,
            this.tsbtnEdit,
            this.tsbtnDel,
            this.tstxtSearch,
            this.tsbtnSearch,
            this.toolStripLabel1,
            this.tsbtnPrint});
            this.toolStrip1.Location = new System.Drawing.Point(0, 0);
            this.toolStrip1.Name = "toolStrip1";
            this.toolStrip1.Size = new System.Drawing.Size(641, 25);
            this.toolStrip1.TabIndex = 0;
            this.toolStrip1.Text = "toolStrip1";
            // 
            // tsbtnAdd
            // 
            this.tsbtnAdd.AutoSize = false;
            this.tsbtnAdd.Image = global::FpWinEntry.Properties.Resources._12_15_;
            this.tsbtnAdd.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbtnAdd.Name = "tsbtnAdd";
            this.tsbtnAdd.Size = new System.Drawing.Size(60, 22);
            this.tsbtnAdd.Text = "Add";
            // 
            // tsbtnEdit
            // 
            this.tsbtnEdit.AutoSize = false;
            this.tsbtnEdit.Image = global::FpWinEntry.Properties.Resources._04_41_;
            this.tsbtnEdit.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbtnEdit.Name = "tsbtnEdit";
            this.tsbtnEdit.Size = new System.Drawing.Size(60, 22);
            this.tsbtnEdit.Text = "Edit";
            // 
            // tsbtnDel
            // 
            this.tsbtnDel.AutoSize = false;
            this.tsbtnDel.Image = global::FpWinEntry.Properties.Resources._02_34_;
            this.tsbtnDel.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbtnDel.Name = "tsbtnDel";
            this.tsbtnDel.Size = new System.Drawing.Size(60, 22);
            this.tsbtnDel.Text = "Delete";
            // 
            // tstxtSearch
            // 
            this.tstxtSearch.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right;
            this.tstxtSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.tstxtSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.tstxtSearch.AutoSize = false;
            this.tstxtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.tstxtSearch.Name = "tstxtSearch";
            this.tstxtSearch.Size = new System.Drawing.Size(200, 24);
            this.tstxtSearch.Click += new System.EventHandler(this.tstxtSearch_Click);
            // 
            // tsbtnSearch
            // 
            this.tsbtnSearch.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right;
            this.tsbtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbtnSearch.Image = global::FpWinEntry.Properties.Resources._00_12_;
            this.tsbtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbtnSearch.Name = "tsbtnSearch";
            this.tsbtnSearch.Size = new System.Drawing.Size(23, 22);
            this.tsbtnSearch.Text = "toolStripDropDownButton1";
            // 
            // toolStripLabel1
            // 
            this.toolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right;
            this.toolStripLabel1.Name = "toolStripLabel1";
            this.toolStripLabel1.Size = new System.Drawing.Size(46, 22);
            this.toolStripLabel1.Text = "Search:";
            // 
            // tsbtnPrint
            // 
            this.tsbtnPrint.AutoSize = false;
            this.tsbtnPrint.Image = global::FpWinEntry.Properties.Resources._07_16_;
            this.tsbtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbtnPrint.Name = "tsbtnPrint";
            this.tsbtnPrint.Size = new System.Drawing.Size(100, 22);
            this.tsbtnPrint.Text = "Print Orders";
            // 
            // toolStrip2
            // 
            this.toolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.toolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden;
            this.toolStrip2.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.toolStripLabel2});
            this.toolStrip2.Location = new System.Drawing.Point(0, 563);
            this.toolStrip2.Name = "toolStrip2";
            this.toolStrip2.Size = new System.Drawing.Size(641, 25);
            this.toolStrip2.TabIndex = 2;
            this.toolStrip2.Text = "toolStrip2";
            // 
            // toolStripLabel2
            // 
            this.toolStripLabel2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right;
            this.toolStripLabel2.ForeColor = System.Drawing.Color.Navy;
            this.toolStripLabel2.Image = global::FpWinEntry.Properties.Resources.gnome_graphics1;
            this.toolStripLabel2.Name = "toolStripLabel2";
            this.toolStripLabel2.Size = new System.Drawing.Size(103, 22);
            this.toolStripLabel2.Text = "toolStripLabel2";
            // 
            // headercontextMenuStrip
            // 
            this.headercontextMenuStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.arrangeByToolStripMenuItem,
            this.toolStripSeparator1,
            this.sortAsscendingToolStripMenuItem,
            this.sortDescendingToolStripMenuItem,
            this.toolStripSeparator2,
            this.groupByThisFieldToolStripMenuItem,
            this.groupByBoxToolStripMenuItem,
            this.toolStripSeparator3,
            this.removeThisToolStripMenuItem,
            this.bestFitToolStripMenuItem,
            this.formatColumnToolStripMenuItem,
            this.toolStripSeparator4,
            this.customizeCurrentViewToolStripMenuItem});
            this.headercontextMenuStrip.Name = "contextMenuStrip1";
            this.headercontextMenuStrip.Size = new System.Drawing.Size(201, 226);
            // 
            // arrangeByToolStripMenuItem
            // 
            this.arrangeByToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.toolStripMenuItemOrderID,
            this.toolStripMenuItemCustomer,
            this.toolStripMenuItemFreight,
            this.toolStripMenuItemOrderDate,
            this.toolStripMenuItemRequiredDate,
            this.toolStripMenuItemShippedDate,
            this.toolStripMenuItemShipName,
            this.toolStripMenuItemShipAddress,
            this.toolStripMenuItemShipCity,
            this.toolStripMenuItemShipRegion,
            this.toolStripMenuItemShipPostalCode,
            this.toolStripMenuItemShipCountry,
            this.toolStripSeparator6,
            this.showInGroupsToolStripMenuItem});
            this.arrangeByToolStripMenuItem.Name = "arrangeByToolStripMenuItem";
            this.arrangeByToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.arrangeByToolStripMenuItem.Text = "Arra&nge By";
            // 
            // toolStripMenuItemOrderID
            // 
            this.toolStripMenuItemOrderID.Name = "toolStripMenuItemOrderID";
            this.toolStripMenuItemOrderID.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemOrderID.Text = "OrderID";
            // 
            // toolStripMenuItemCustomer
            // 
            this.toolStripMenuItemCustomer.Name = "toolStripMenuItemCustomer";
            this.toolStripMenuItemCustomer.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemCustomer.Text = "Customer";
            // 
            // toolStripMenuItemFreight
            // 
            this.toolStripMenuItemFreight.Name = "toolStripMenuItemFreight";
            this.toolStripMenuItemFreight.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemFreight.Text = "Freight";
            // 
            // toolStripMenuItemOrderDate
            // 
            this.toolStripMenuItemOrderDate.Name = "toolStripMenuItemOrderDate";
            this.toolStripMenuItemOrderDate.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemOrderDate.Text = "Order Date";
            // 
            // toolStripMenuItemRequiredDate
            // 
            this.toolStripMenuItemRequiredDate.Name = "toolStripMenuItemRequiredDate";
            this.toolStripMenuItemRequiredDate.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemRequiredDate.Text = "Required Date";
            // 
            // toolStripMenuItemShippedDate
            // 
            this.toolStripMenuItemShippedDate.Name = "toolStripMenuItemShippedDate";
            this.toolStripMenuItemShippedDate.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemShippedDate.Text = "Shipped Date";
            // 
            // toolStripMenuItemShipName
            // 
            this.toolStripMenuItemShipName.Name = "toolStripMenuItemShipName";
            this.toolStripMenuItemShipName.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemShipName.Text = "Ship Name";
            // 
            // toolStripMenuItemShipAddress
            // 
            this.toolStripMenuItemShipAddress.Name = "toolStripMenuItemShipAddress";
            this.toolStripMenuItemShipAddress.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemShipAddress.Text = "Ship Address";
            // 
            // toolStripMenuItemShipCity
            // 
            this.toolStripMenuItemShipCity.Name = "toolStripMenuItemShipCity";
            this.toolStripMenuItemShipCity.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemShipCity.Text = "Ship City";
            // 
            // toolStripMenuItemShipRegion
            // 
            this.toolStripMenuItemShipRegion.Name = "toolStripMenuItemShipRegion";
            this.toolStripMenuItemShipRegion.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemShipRegion.Text = "Ship Region";
            // 
            // toolStripMenuItemShipPostalCode
            // 
            this.toolStripMenuItemShipPostalCode.Name = "toolStripMenuItemShipPostalCode";
            this.toolStripMenuItemShipPostalCode.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemShipPostalCode.Text = "Ship PostalCode";
            // 
            // toolStripMenuItemShipCountry
            // 
            this.toolStripMenuItemShipCountry.Name = "toolStripMenuItemShipCountry";
            this.toolStripMenuItemShipCountry.Size = new System.Drawing.Size(161, 22);
            this.toolStripMenuItemShipCountry.Text = "Ship Country";
            // 
            // toolStripSeparator6
            // 
            this.toolStripSeparator6.Name = "toolStripSeparator6";
            this.toolStripSeparator6.Size = new System.Drawing.Size(158, 6);
            // 
            // showInGroupsToolStripMenuItem
            // 
            this.showInGroupsToolStripMenuItem.Name = "showInGroupsToolStripMenuItem";
            this.showInGroupsToolStripMenuItem.Size = new System.Drawing.Size(161, 22);
            this.showInGroupsToolStripMenuItem.Text = "Show In Groups";
            // 
            // toolStripSeparator1
            // 
            this.toolStripSeparator1.Name = "toolStripSeparator1";
            this.toolStripSeparator1.Size = new System.Drawing.Size(197, 6);
            // 
            // sortAsscendingToolStripMenuItem
            // 
            this.sortAsscendingToolStripMenuItem.Image = global::FpWinEntry.Properties.Resources._48_08_;
            this.sortAsscendingToolStripMenuItem.Name = "sortAsscendingToolStripMenuItem";
            this.sortAsscendingToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.sortAsscendingToolStripMenuItem.Text = "Sort &Asscending";
            // 
            // sortDescendingToolStripMenuItem
            // 
            this.sortDescendingToolStripMenuItem.Image = global::FpWinEntry.Properties.Resources._45_46_;
            this.sortDescendingToolStripMenuItem.Name = "sortDescendingToolStripMenuItem";
            this.sortDescendingToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.sortDescendingToolStripMenuItem.Text = "Sort Des&cending";
            // 
            // toolStripSeparator2
            // 
            this.toolStripSeparator2.Name = "toolStripSeparator2";
            this.toolStripSeparator2.Size = new System.Drawing.Size(197, 6);
            // 
            // groupByThisFieldToolStripMenuItem
            // 
            this.groupByThisFieldToolStripMenuItem.Image = global::FpWinEntry.Properties.Resources._48_04_;
            this.groupByThisFieldToolStripMenuItem.Name = "groupByThisFieldToolStripMenuItem";
            this.groupByThisFieldToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.groupByThisFieldToolStripMenuItem.Text = "&Group By This Field";
            // 
            // groupByBoxToolStripMenuItem
            // 
            this.groupByBoxToolStripMenuItem.Image = global::FpWinEntry.Properties.Resources._03_20_;
            this.groupByBoxToolStripMenuItem.Name = "groupByBoxToolStripMenuItem";
            this.groupByBoxToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.groupByBoxToolStripMenuItem.Text = "Group &By Box";
            // 
            // toolStripSeparator3
            // 
            this.toolStripSeparator3.Name = "toolStripSeparator3";
            this.toolStripSeparator3.Size = new System.Drawing.Size(197, 6);
            // 
            // removeThisToolStripMenuItem
            // 
            this.removeThisToolStripMenuItem.Name = "removeThisToolStripMenuItem";
            this.removeThisToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.removeThisToolStripMenuItem.Text = "&Remove This Column ";
            // 
            // bestFitToolStripMenuItem
            // 
            this.bestFitToolStripMenuItem.Image = global::FpWinEntry.Properties.Resources._16_06_;
            this.bestFitToolStripMenuItem.Name = "bestFitToolStripMenuItem";
            this.bestFitToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.bestFitToolStripMenuItem.Text = "Best &Fit";
            // 
            // formatColumnToolStripMenuItem
            // 
            this.formatColumnToolStripMenuItem.Name = "formatColumnToolStripMenuItem";
            this.formatColumnToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.formatColumnToolStripMenuItem.Text = "For&mat Column";
            // 
            // toolStripSeparator4
            // 
            this.toolStripSeparator4.Name = "toolStripSeparator4";
            this.toolStripSeparator4.Size = new System.Drawing.Size(197, 6);
            // 
            // customizeCurrentViewToolStripMenuItem
            // 
            this.customizeCurrentViewToolStripMenuItem.Name = "customizeCurrentViewToolStripMenuItem";
            this.customizeCurrentViewToolStripMenuItem.Size = new System.Drawing.Size(200, 22);
            this.customizeCurrentViewToolStripMenuItem.Text = "&Customize Current View";
            // 
            // dataAreaContextMenuStrip
            // 
            this.dataAreaContextMenuStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.menuItemEdit,
            this.menuItemDel,
            this.toolStripSeparator7});
            this.dataAreaContextMenuStrip.Name = "dataAreaContextMenuStrip";
            this.dataAreaContextMenuStrip.Size = new System.Drawing.Size(110, 54);
            // 
            // menuItemEdit
            // 
            this.menuItemEdit.Image = global::FpWinEntry.Properties.Resources._04_41_;
            this.menuItemEdit.Name = "menuItemEdit";
            this.menuItemEdit.Size = new System.Drawing.Size(109, 22);
            this.menuItemEdit.Text = "&Edit";
            // 
            // menuItemDel
            // 
            this.menuItemDel.Image = global::FpWinEntry.Properties.Resources._02_34_;
            this.menuItemDel.Name = "menuItemDel";
            this.menuItemDel.Size = new System.Drawing.Size(109, 22);
            this.menuItemDel.Text = "&Delete";
            // 
            // toolStripSeparator7
            // 
            this.toolStripSeparator7.Name = "toolStripSeparator7";
            this.toolStripSeparator7.Size = new System.Drawing.Size(106, 6);
            // 
            // listSpread
            // 
            this.listSpread.About = "4.0.0.2005";
            this.listSpread.AccessibleDescription = "";
            this.listSpread.Dock = System.Windows.Forms.DockStyle.Fill;
            this.listSpread.Location = new System.Drawing.Point(0, 25);
            this.listSpread.Name = "listSpread";
            this.listSpread.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.listSpread_Sheet1});
            this.listSpread.Size = new System.Drawing.Size(641, 538);
            this.listSpread.TabIndex = 3;
            // 
            // listSpread_Sheet1
            // 
            this.listSpread_Sheet1.Reset();
            this.listSpread_Sheet1.SheetName = "Sheet1";
            this.listSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1;
            this.listSpread_Sheet1.PrintInfo.ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Show;
            this.listSpread_Sheet1.PrintInfo.ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Show;
            this.listSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1;
            // 
            // DataTemplate
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(641, 588);
            this.Controls.Add(this.listSpread);
            this.Controls.Add(this.toolStrip2);
            this.Controls.Add(this.toolStrip1);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Name = "DataTemplate";
            this.Text = "Orders";
            this.toolStrip1.ResumeLayout(false);
            this.toolStrip1.PerformLayout();
            this.toolStrip2.ResumeLayout(false);
            this.toolStrip2.PerformLayout();
            this.headercontextMenuStrip.ResumeLayout(false);
            this.dataAreaContextMenuStrip.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.listSpread)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.listSpread_Sheet1)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        #endregion

        private System.Windows.Forms.TabPage tabpageDetails;
        private System.Windows.Forms.ToolStrip toolStrip1;
        private System.Windows.Forms.ToolStripButton tsbtnDel;
        private System.Windows.Forms.ToolStripButton tsbtnAdd;
        private System.Windows.Forms.ToolStripButton tsbtnEdit;
        private System.Windows.Forms.ToolStripTextBox tstxtSearch;
        private System.Windows.Forms.ToolStripLabel toolStripLabel1;

        private System.Windows.Forms.ToolStripButton tsbtnPrint;

        private System.Windows.Forms.ToolStrip toolStrip2;
        private System.Windows.Forms.ContextMenuStrip headercontextMenuStrip;
        private System.Windows.Forms.ToolStripMenuItem arrangeByToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator1;
        private System.Windows.Forms.ToolStripMenuItem sortAsscendingToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem sortDescendingToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator2;
        private System.Windows.Forms.ToolStripMenuItem groupByThisFieldToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem groupByBoxToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator3;
        private System.Windows.Forms.ToolStripMenuItem removeThisToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem bestFitToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem formatColumnToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator4;
        private System.Windows.Forms.ToolStripMenuItem customizeCurrentViewToolStripMenuItem;
        private System.Windows.Forms.ContextMenuStrip dataAreaContextMenuStrip;
        private System.Windows.Forms.ToolStripMenuItem menuItemEdit;
        private System.Windows.Forms.ToolStripMenuItem menuItemDel;
        private System.Windows.Forms.ToolStripMenuItem showInGroupsToolStripMenuItem;

        private FarPoint.Win.Spread.FpSpread listSpread;
        private FarPoint.Win.Spread.SheetView listSpread_Sheet1;

        private System.Windows.Forms.ToolStripSeparator toolStripSeparator7;
        private System.Windows.Forms.ToolStripLabel toolStripLabel2;
        private System.Windows.Forms.ToolStripButton tsbtnSearch;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemOrderID;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemCustomer;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemFreight;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemOrderDate;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemRequiredDate;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemShippedDate;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemShipName;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemShipAddress;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemShipCity;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemShipRegion;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemShipPostalCode;
        private System.Windows.Forms.ToolStripMenuItem toolStripMenuItemShipCountry;
        
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator6;
        private System.Windows.Forms.Timer timer1;
    }
}
