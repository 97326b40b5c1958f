/*
 * Shows one customer in a four-column grid and saves it back through the Customers data class;
 * labels sit in columns 0 and 2, and editable values sit in columns 1 and 3. The customer id
 * handed in by the owner form decides the mode: -1 opens an empty Add form, and any other id loads
 * that record on Load and later updates it. InitSpread must run before GetCustomer, because it
 * builds the rows, labels and cell types that the loaded values are written into. The Save button
 * then checks the contact name and calls the add or update path.
 */
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using valmeNia;
using System;
using System.Data;
using System.Drawing;
using System.Resources;
using System.Windows.Forms;
namespace OrderEntry
{

    public class custaddedit : System.Windows.Forms.Form
    {
        private System.ComponentModel.IContainer components;
        internal FarPoint.Win.Spread.FpSpread ssCust;
        internal FarPoint.Win.Spread.SheetView ssCust_Sheet1;
        private System.Windows.Forms.Button btnSave;

        /// <summary>
        /// A single header cell type instance, assigned to the spanned column header in InitSpread.
        /// </summary>
        GreenGradientHeader GreenGradientHeader = new GreenGradientHeader();
        /// <summary>
        /// -1 means a new customer; any other value is the record to load and update.
        /// </summary>
        int custid;

        /// <summary>
        /// Set from the horizontal factor in ScaleControl; InitSpread divides its fixed column
        /// widths and row heights by it, so at a factor of 1.5 a 120-pixel column becomes 80.
        /// </summary>
        float dpiScale = 1; //  This will be used to scale the diesplay on a 96 DPI screen

        #region Contructor and Initialization
        public custaddedit(OrderEntry.fpOrderEntry.fpOrderEntry objfrm)
        {
            this.Load += new System.EventHandler(this.custaddedit_Load);
            InitializeComponent();
            // The owner's CustomerID picks add mode (-1) or edit mode once Load runs.
            custid = objfrm.CustomerID;
            this.BackColor = objfrm.fmrBackColor;
            // Converts the inherited point size into pixels at 96 per inch, e.g. 9 points becomes
            // 9 * 96 / 72 = 12 pixels.
            this.Font = new System.Drawing.Font(this.Font.FontFamily, (this.Font.Size * 96) / 72, System.Drawing.GraphicsUnit.Pixel);

        }



        public custaddedit()
        {
            this.Load += new System.EventHandler(this.custaddedit_Load);
            //
            // Required for Windows Form Designer support
            //
            InitializeComponent();
            // Same point-to-pixel font conversion as in the other constructor.
            this.Font = new System.Drawing.Font(this.Font.FontFamily, (this.Font.Size * 96) / 72, System.Drawing.GraphicsUnit.Pixel);

        }


        #endregion Constructors

        #region Destructor

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                if (components != null)
                    components.Dispose();
            }
            base.Dispose(disposing);
        }

        #endregion

        #region Windows Form Designer generated code
        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        [System.Diagnostics.DebuggerStepThrough]
        private void InitializeComponent()
        {
            ResourceManager resources = new ResourceManager(typeof(custaddedit));
            ssCust = new FarPoint.Win.Spread.FpSpread();
            ssCust_Sheet1 = new FarPoint.Win.Spread.SheetView();
            btnSave = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)ssCust).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ssCust_Sheet1).BeginInit();
            SuspendLayout();
            // 
            // ssCust
            // 
            ssCust.About = "BETA";
            ssCust.Location = new System.Drawing.Point(21, 18);
            ssCust.Name = "ssCust";
            ssCust.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] { ssCust_Sheet1 });
            ssCust.Size = new System.Drawing.Size(462, 177);
            ssCust.TabIndex = 0;
            ssCust.SpreadScaleMode = ScaleMode.NoScaling;
            // 
            // ssCust_Sheet1
            // 
            ssCust_Sheet1.Reset();
            ssCust_Sheet1.SheetName = "Sheet1";
            // 
            // btnSave
            // 
            btnSave.BackColor = System.Drawing.SystemColors.Control;
            btnSave.BackgroundImage = (System.Drawing.Image)resources.GetObject("btnSave.BackgroundImage");
            btnSave.Location = new System.Drawing.Point(378, 240);
            btnSave.Name = "btnSave";
            btnSave.Size = new System.Drawing.Size(105, 27);
            btnSave.TabIndex = 1;
            btnSave.Text = "Save Customer";
            btnSave.Click += new System.EventHandler(btnSave_Click);
            // 
            // custaddedit
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            BackColor = System.Drawing.Color.White;
            ClientSize = new System.Drawing.Size(499, 258);
            Controls.Add(btnSave);
            Controls.Add(ssCust);
            Name = "custaddedit";
            Text = "custaddedit";
            ((System.ComponentModel.ISupportInitialize)ssCust).EndInit();
            ((System.ComponentModel.ISupportInitialize)ssCust_Sheet1).EndInit();
            ResumeLayout(false);
        }
        #endregion
        private void custaddedit_Load(object sender, System.EventArgs e)
        {
            InitSpread();
            // Sets the caption from custid; only the edit branch reads the database.
            if (custid != -1)
            {
                this.Text = "Edit Customer";
                GetCustomer();
            }

            else
            {
                this.Text = "Add Customer";

            }
        }

        /// <summary>
        /// Records the width factor of the form's DPI scaling against its 96 DPI design size, e.g.
        /// 1.25 at 120 DPI, for InitSpread to use.
        /// </summary>
        protected override void ScaleControl(SizeF factor, BoundsSpecified specified)
        {
            dpiScale = factor.Width;
            base.ScaleControl(factor, specified);
        }
        public void InitSpread()
        {
            // The grid is resized in code to 500 by 200, and the value-column widths below are
            // derived from this 500.
            ssCust.Width = 500;
            ssCust.Height = 200;
            NamedStyle ns;
            ssCust.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always;
            ssCust.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded;
            ssCust.EditModePermanent = true;

            //  apply a header style 
            ssCust.Sheets[0].ColumnCount = 4;
            // Eight rows: hidden row 0 holds the id, and rows 1 to 7 hold the visible fields.
            ssCust.Sheets[0].RowCount = 8;
            ssCust.Sheets[0].ColumnHeader.Visible = true;
            ssCust.Sheets[0].RowHeader.Visible = false;
            ssCust.Sheets[0].DefaultStyle.CellType = new FarPoint.Win.Spread.CellType.TextCellType();

            ssCust.Sheets[0].Columns[0].Width = (int)(120F / dpiScale);
            // Columns 1 and 3 share what remains after 250 pixels: (500 - 250) / 2 = 125 in
            // integer arithmetic, then divided by dpiScale, giving 100 at a factor of 1.25.
            ssCust.Sheets[0].Columns[1].Width = (int)((ssCust.Width - 250) / 2 / dpiScale);
            ssCust.Sheets[0].Columns[2].Width = (int)(120F / dpiScale);
            ssCust.Sheets[0].Columns[3].Width = (int)((ssCust.Width - 250) / 2 / dpiScale);
            for (int t = 0; t < ssCust.Sheets[0].RowCount; t++)
            {
                ssCust.Sheets[0].Rows[t].Height = (int)(24F / dpiScale);
            }
            // Label columns get a pale fill and right alignment, and are locked so that only the
            // value columns accept typing.
            ns = new NamedStyle("colLabel");
            ns.BackColor = Color.FromArgb(241, 245, 214);
            ns.HorizontalAlignment = CellHorizontalAlignment.Right;
            ns.Locked = true;
            ssCust.Sheets[0].NamedStyles.Add(ns);

            //apply a gradient cell type to the header row

            ssCust.Sheets[0].Models.ColumnHeaderSpan.Add(0, 0, 1, 4);

            // The header span added just above merges the single header row across all four
            // columns, so this one gradient cell and the column-0 label fill the whole header.
            ssCust.Sheets[0].ColumnHeader.Cells[0, 0].CellType = this.GreenGradientHeader;
            ssCust.Sheets[0].Columns[0].Label = "Enter the Customer Details";

            // rowLabel locks row 0, the id row, which is also hidden below.
            ns = new NamedStyle("rowLabel");
            ns.BackColor = Color.Wheat;
            ns.Locked = true;
            ssCust.Sheets[0].NamedStyles.Add(ns);

            //apply named style to first column
            ssCust.Sheets[0].Columns[0].StyleName = "colLabel";
            ssCust.Sheets[0].Columns[2].StyleName = "colLabel";
            ssCust.Sheets[0].Rows[0].StyleName = "rowLabel";

            //lock down of values that can't be changed
            ssCust.Sheets[0].Cells[7, 3].Locked = true;

            // Labels go in columns 0 and 2; GetCustomer and the save methods read and write the
            // values one column to the right, e.g. Company at (1,0) with its value at (1,1).
            ssCust.Sheets[0].SetValue(0, 0, "ID");
            ssCust.Sheets[0].SetValue(1, 0, "Company");
            ssCust.Sheets[0].SetValue(2, 0, "Contact");
            ssCust.Sheets[0].SetValue(3, 0, "Contact Title");
            ssCust.Sheets[0].SetValue(1, 2, "Address");
            ssCust.Sheets[0].SetValue(2, 2, "Address 2");
            ssCust.Sheets[0].SetValue(3, 2, "City");
            ssCust.Sheets[0].SetValue(4, 2, "Region");
            ssCust.Sheets[0].SetValue(5, 2, "Postal Code");
            ssCust.Sheets[0].SetValue(6, 2, "Country");
            ssCust.Sheets[0].SetValue(4, 0, "Phone");
            ssCust.Sheets[0].SetValue(5, 0, "Fax");
            ssCust.Sheets[0].SetValue(6, 0, "Email");
            ssCust.Sheets[0].SetValue(7, 0, "Discount");


            //Hide the first row through formating
            ssCust.Sheets[0].Rows[0].Visible = false;

            // The discount value cell at (7,1) shows a percentage with one decimal place and spin
            // buttons; its neighbour (7,3) was locked above and has no field.
            FarPoint.Win.Spread.CellType.PercentCellType pt = new FarPoint.Win.Spread.CellType.PercentCellType();
            pt.DecimalPlaces = 1;
            pt.SpinButton = true;
            ssCust.Sheets[0].Cells[7, 1].CellType = pt;
        }

        /// <summary>
        /// Loads the rows for custid through the Customers class and copies each field into the
        /// value cell beside its label; when no row comes back, it warns and leaves the value cells
        /// empty.
        /// </summary>
        public void GetCustomer()
        {
            Customers objCustomers = new Customers(Config.ConnectionString);

            DataTable dt = objCustomers.GetCustomer(custid);
            if (dt.Rows.Count == 0)
            {
                MessageBox.Show("The customer was not found. The customer will not be displayed.", "Customer Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }
            else
            {
                // Only the first row of the result is used, and the id goes into hidden row 0.
                ssCust.Sheets[0].SetValue(0, 1, dt.Rows[0]["ID"]);
                ssCust.Sheets[0].SetValue(1, 1, dt.Rows[0]["CompanyName"]);
                ssCust.Sheets[0].SetValue(2, 1, dt.Rows[0]["ContactName"]);
                ssCust.Sheets[0].SetValue(3, 1, dt.Rows[0]["ContactTitle"]);
                ssCust.Sheets[0].SetValue(1, 3, dt.Rows[0]["Address"]);
                ssCust.Sheets[0].SetValue(2, 3, dt.Rows[0]["Address2"]);
                ssCust.Sheets[0].SetValue(3, 3, dt.Rows[0]["City"]);
                ssCust.Sheets[0].SetValue(4, 3, dt.Rows[0]["Region"]);
                ssCust.Sheets[0].SetValue(5, 3, dt.Rows[0]["PostalCode"]);
                ssCust.Sheets[0].SetValue(6, 3, dt.Rows[0]["Country"]);
                ssCust.Sheets[0].SetValue(4, 1, dt.Rows[0]["Phone"]);
                ssCust.Sheets[0].SetValue(5, 1, dt.Rows[0]["Fax"]);
                ssCust.Sheets[0].SetValue(6, 1, dt.Rows[0]["email"]);
                ssCust.Sheets[0].SetValue(7, 1, dt.Rows[0]["discount"]);
            }



        }

        /// <summary>
        /// Updates the record for custid from the value cells, passing the fields in the order
        /// company, contact, title, address, address 2, city, region, postal code, country, phone,
        /// fax, email, discount, then the id.
        /// </summary>
        public void SaveEditCustomer()
        {

            // correctstring strips every space, so a contact cell holding null, DBNull, an empty
            // string or only spaces fails this check.
            if (correctstring(ssCust.Sheets[0].GetValue(2, 1)) == "")
            {
                MessageBox.Show("You must enter a Contact Name before the saving the order. Please complete the information then save again.", "Save Problem",
                     MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }
            else
            {
                try
                {
                    Customers objCustomers = new Customers(Config.ConnectionString);

                    // Any exception, whether from ToString on an empty cell or from the update
                    // call itself, lands in the catches below; Convert.ToDecimal turns an empty
                    // discount into 0.
                    objCustomers.UpdateCustomer(ssCust.Sheets[0].GetValue(1, 1).ToString(), ssCust.Sheets[0].GetValue(2, 1).ToString(),
                                            ssCust.Sheets[0].GetValue(3, 1).ToString(), ssCust.Sheets[0].GetValue(1, 3).ToString(),
                                            ssCust.Sheets[0].GetValue(2, 3).ToString(), ssCust.Sheets[0].GetValue(3, 3).ToString(),
                                            ssCust.Sheets[0].GetValue(4, 3).ToString(), ssCust.Sheets[0].GetValue(5, 3).ToString(),
                                            ssCust.Sheets[0].GetValue(6, 3).ToString(), ssCust.Sheets[0].GetValue(4, 1).ToString(),
                                            ssCust.Sheets[0].GetValue(5, 1).ToString(), ssCust.Sheets[0].GetValue(6, 1).ToString(),
                                            Convert.ToDecimal(ssCust.Sheets[0].GetValue(7, 1)), custid);

                }
                catch (System.NullReferenceException)
                {
                    MessageBox.Show("Please fill in values for all fields");
                    // Returning here skips the success message.
                    return;
                }
                catch (System.Exception ex)
                {
                    MessageBox.Show(ex.Message, "Save Problem", MessageBoxButtons.OK, MessageBoxIcon.Error);
                    return;
                }

                MessageBox.Show("The Customer has been updated.", "Customer Saved", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }

        }

        /// <summary>
        /// Adds a new record with the same field order as the update, minus the id; the new id is
        /// kept, so a later save updates that record.
        /// </summary>
        public void SaveNewCustomer()
        {

            if (correctstring(ssCust.Sheets[0].GetValue(2, 1)) == "")
            {
                MessageBox.Show("You must enter a Contact Name before the saving the order. Please complete the information then save again.", "Save Problem",
                     MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }
            else
            {

                try
                {
                    Customers objCustomers = new Customers(Config.ConnectionString);

                    // Phone is read with as string, so an empty phone cell passes null instead of
                    // throwing, unlike the other text fields.
                    custid = objCustomers.AddCustomer(ssCust.Sheets[0].GetValue(1, 1).ToString(), ssCust.Sheets[0].GetValue(2, 1).ToString(),
                                            ssCust.Sheets[0].GetValue(3, 1).ToString(), ssCust.Sheets[0].GetValue(1, 3).ToString(),
                                            ssCust.Sheets[0].GetValue(2, 3).ToString(), ssCust.Sheets[0].GetValue(3, 3).ToString(),
                                            ssCust.Sheets[0].GetValue(4, 3).ToString(), ssCust.Sheets[0].GetValue(5, 3).ToString(),
                                            ssCust.Sheets[0].GetValue(6, 3).ToString(), ssCust.Sheets[0].GetValue(4, 1) as string,
                                            ssCust.Sheets[0].GetValue(5, 1).ToString(), ssCust.Sheets[0].GetValue(6, 1).ToString(), Convert.ToDecimal(ssCust.Sheets[0].GetValue(7, 1)));
                }
                catch (System.NullReferenceException)
                {
                    MessageBox.Show("Please fill in values for all fields");
                    return;
                }
                catch (System.Exception ex)
                {
                    MessageBox.Show(ex.Message, "Save Problem", MessageBoxButtons.OK, MessageBoxIcon.Error);
                    return;
                }
                MessageBox.Show("The Customer has been saved.", "Customer Saved", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        /// <summary>
        /// Normalises a cell value for the blank check: null, DBNull and empty become a single
        /// space, then quotes are doubled and all spaces removed, so "O'Neil Ltd" becomes
        /// "O''NeilLtd" and " " becomes an empty string.
        /// </summary>
        public string correctstring(object str)
        {
            string strout = null;
            if (object.ReferenceEquals(str, System.DBNull.Value))
            {
                str = " ";
            }
            if (string.IsNullOrEmpty((string)str))
            {
                str = " ";
            }
            if (str == null)
            {
                str = " ";
            }
            strout = str.ToString().Replace("'", "''");
            strout = strout.Replace(" ", "");
            return strout;
        }

        public double correctvalue(object str)
        {
            double value = 0;
            if (object.ReferenceEquals(str, System.DBNull.Value))
            {
                str = 0;
            }

            if (str == null)
            {
                value = 0;
            }
            else
            {
                value = System.Convert.ToDouble(str);
            }
            return value;
        }


        /// <summary>
        /// -1 in custid selects the add path; any other id updates the loaded record.
        /// </summary>
        private void btnSave_Click(object sender, EventArgs e)
        {
            if (custid != -1)
            {
                SaveEditCustomer();
            }
            else
            {
                SaveNewCustomer();

            }
        }
    }
}
