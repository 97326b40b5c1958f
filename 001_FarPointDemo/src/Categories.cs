/*
 * Fills a read-only sheet, laid out as a repeating template, with the chosen category's
 * description, picture and products. The constructor sets up the sheet and attaches the combo-box
 * handler before binding the category list, so any selection change caused by binding already
 * reaches the handler. On each selection the handler makes every row visible again and fetches the
 * products and the category hash. It then hides the rows past the needed count and writes each
 * product into its own six-row block.
 */
using System;
using System.Data;
using System.Collections;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Excel;

namespace FarPoint.Demo
{
    /// <summary>
    /// Summary description for Categories.
    /// </summary>
    public partial class Categories : System.Windows.Forms.Form
    {
        private System.Data.DataTable dtProducts;
        private System.Collections.Hashtable hashCategory;
        /// <summary>
        /// Scratch values that are recomputed on every selection.
        /// </summary>
        private int modelRowID, neededCount;

        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        private FarPoint.Win.Spread.FpSpread fpSpread1;
        private FarPoint.Win.Spread.SheetView fpSpread1_Sheet1;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.ComboBox cboCategories;
        private System.Windows.Forms.Button btnClose;
        private System.Windows.Forms.SplitContainer splitContainer1;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel1;

        public Categories()
        {
            //
            // Required for Windows Form Designer support
            //
            InitializeComponent();

            // Initializes spread
            InitSpread();

            // Add event handlers
            AddEventhandlers();

            // Data binding
            cboCategories.DataSource = FpNorthWind.Report.GetAllCategories();
			this.BackColor = Color.White;
        }

        // Add event handlers
        private void AddEventhandlers()
        {
            // Attached before the data source is set in the constructor.
            cboCategories.SelectedIndexChanged += new EventHandler(cboCategories_SelectedIndexChanged);
        }

        // Report Changed
        private void cboCategories_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Show all rows
            fpSpread1.ActiveSheet.Rows[0, fpSpread1.ActiveSheet.RowCount - 1].Visible = true;

            // Get products by category
            dtProducts = FpNorthWind.Products.GetProductsByCategory(cboCategories.SelectedItem.ToString());
            // The same selected text keys both lookups, and the hash must hold "Description" and
            // "Picture" entries.
            hashCategory = FpNorthWind.Categories.GetCategoryByName(cboCategories.SelectedItem.ToString());

            // Call GetPreferedRowCount method to calculate visible rows
            neededCount = GetPreferedRowCount(dtProducts.Rows.Count);

            // Rows hidden by an earlier selection were made visible again above, so only this
            // range ends up hidden. With 3 products, neededCount is 24 and rows 24 through the
            // last row are hidden. A sheet of 24 rows or fewer hides nothing.
            if (fpSpread1.ActiveSheet.RowCount > neededCount)
            {
                // Hide remaining rows
                fpSpread1.ActiveSheet.Rows[neededCount, fpSpread1.ActiveSheet.Rows.Count - 1].Visible = false;
            }

            // Bind category description
            fpSpread1.ActiveSheet.Cells[1, 1].Value = hashCategory["Description"];

            // Bind category image
            fpSpread1.ActiveSheet.Cells[1, 5].Value = hashCategory["Picture"];

            // Bind products
            for (int i = 0; i < dtProducts.Rows.Count; i++)
            {
                // GetModelRowID method returns row ID from view row ID
                modelRowID = GetModelRowID(i);

                // SetModelRowValues method sets 4 cells at a time
                SetModelRowValues(modelRowID, dtProducts.Rows[i]["ProductName"], dtProducts.Rows[i]["Discontinued"],
                    dtProducts.Rows[i]["QuantityPerUnit"], dtProducts.Rows[i]["UnitPrice"]);
            }
        }

        // Initializes spread
        private void InitSpread()
        {
            // Hide column and row header
            fpSpread1.ActiveSheet.ColumnHeader.Visible = false;
            fpSpread1.ActiveSheet.RowHeader.Visible = false;

            // Hide horizontal scroll bar and clear interface renderer
            fpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never;
            fpSpread1.InterfaceRenderer = null;
            fpSpread1.ActiveSheet.GrayAreaBackColor = Color.White;

            // All cells in this spread are read-only.
            fpSpread1.ActiveSheet.OperationMode = OperationMode.ReadOnly;
        }

        // Close form
        private void btnClose_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        #region Base rules
        // SetModelRowValues method sets 4 cells at a time
        private void SetModelRowValues(int modelRowID, object productName, object discontinued, 
            object quantityPerUnit, object unitPrice)
        {
            // Each block uses only two of its six rows. Base+1 holds the name at column 2 and the
            // flag at column 5, and base+3 holds the quantity at column 2 and the price at column
            // 6. For product 0 (base 6), those are rows 7 and 9.
            fpSpread1.ActiveSheet.Cells[modelRowID + 1, 2].Value = productName;
            fpSpread1.ActiveSheet.Cells[modelRowID + 1, 5].Value = discontinued;
            fpSpread1.ActiveSheet.Cells[modelRowID + 3, 2].Value = quantityPerUnit;
            fpSpread1.ActiveSheet.Cells[modelRowID + 3, 6].Value = unitPrice;
        }

        // GetPreferedRowCount method returns visible rows
        private int GetPreferedRowCount(int modelRowCount)
        {
            // Six rows per product plus six leading rows. With 3 products this gives 24, so rows
            // 0-23 stay visible and the last block (base 18) ends exactly at row 23. With no
            // products, only rows 0-5 stay.
            return modelRowCount * 6 + 6;
        }

        // Get row ID from view row ID.
        private int GetModelRowID(int viewRowID)
        {
            // Blocks start after the six leading rows, which hold the category description and
            // picture. Product 0 starts at row 6, product 1 at 12, product 2 at 18.
            return viewRowID * 6 + 6;
        }
        #endregion Base rules

        // Clean up any resources being used.
        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                if (components != null)
                {
                    components.Dispose();
                }
            }
            // Runs whether or not disposing is true, so base-class cleanup always happens.
            base.Dispose(disposing);
        }
    }
}
