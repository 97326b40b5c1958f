/*
 * Builds a four-sheet receivables demo in a Spread grid: three customer sheets of invoice amounts
 * in aging buckets, and a totals sheet that adds them up across sheets and applies a custom
 * TAXVALUE function. The Load handler must call InitSpread before SetFormulas. InitSpread creates
 * the four sheets, names them, lays out the headers and stores the sample amounts through
 * AddAmount. SetFormulas then indexes Sheets[3] and writes formulas that refer to those sheet
 * names. After both run, the control is sized from the summed column widths and row heights, and a
 * checkbox attaches or detaches a formula text box.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Model;
using FarPoint.CalcEngine;
using System.Drawing;
using FarPoint.Win;

namespace SpreadWinDemo.Formulas
{
    /// <summary>
    /// Form that hosts the grid, the formula text box and the checkbox that links the two.
    /// </summary>
    public class Formulas : System.Windows.Forms.Form
    {
        private System.ComponentModel.IContainer components;
        private FarPoint.Win.Spread.SheetView SheetView1;
        private FarPoint.Win.Spread.FpSpread FpSpread1;
        private FormulaTextBox formulaTextBox1;
        private CheckBox checkBox1;
        public Formulas()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Runs once when the form loads: it fills the sheets and then sizes the grid to fit them.
        /// The sizing comes last because it reads the column widths and row counts that InitSpread
        /// sets.
        /// </summary>
        private void Fomulas_Load(object sender, System.EventArgs e)
        {
            InitSpread();
            SetFormulas();
            int i;
            int wTotal = 0;
            int hTotal = 0;

            // Only the first sheet is measured, which holds for all four because InitSpread gives
            // each one the same five columns. With 65 + 4 × 83 = 397 plus the row-header width and
            // a 140 padding, the grid comes to 537 plus that header width.
            for (i = 0; i < FpSpread1.Sheets[0].ColumnCount; i++)
            {
                wTotal += (int)FpSpread1.Sheets[0].Columns[i].Width;
            }
            wTotal += (int)FpSpread1.Sheets[0].RowHeader.Columns[0].Width;

            for (i = 0; i < FpSpread1.Sheets[0].RowCount; i++)
            {
                hTotal += (int)FpSpread1.Sheets[0].Rows[i].Height;
            }
            hTotal += (int)FpSpread1.Sheets[0].ColumnHeader.Rows[0].Height;
            FpSpread1.Height = hTotal + 80;
            FpSpread1.Width = wTotal + 140;

            formulaTextBox1.BackColor = System.Drawing.Color.WhiteSmoke;
            // Keeps the formula bar exactly as wide as the resized grid.
            formulaTextBox1.Width = FpSpread1.Width;
        }

        /// <summary>
        /// Needs InitSpread to have run first, because it writes to Sheets[1] through Sheets[3] and
        /// its cross-sheet formulas refer to the names CustomerA, CustomerB and CustomerC. On every
        /// sheet, column B (index 1) holds row totals and row 5 (index 4) holds column totals.
        /// </summary>
        public void SetFormulas()
        {

            CurrencyCellType currCelltype = new CurrencyCellType();
            int k;

            //Allow users to perform their own calculations
            FpSpread1.AllowUserFormulas = true;

            // Currency Cell Type
            currCelltype.DecimalPlaces = 2;
            currCelltype.FixedPoint = true;
            currCelltype.LeadingZero = LeadingZero.UseRegional;



            // Covers only the three customer sheets; the totals sheet, index 3, gets its own
            // formulas further down.
            for (k = 0; k < 3; k++)
            {
                //Set currency cell type on column B
                FpSpread1.Sheets[k].Columns[1].CellType = currCelltype;
                // Range arguments are start row, start column, end row, end column, so this covers
                // the total row from B5 to E5.
                FpSpread1.Sheets[k].Cells[4, 1, 4, 4].CellType = currCelltype;


                //Set the sum of rows
                FpSpread1.Sheets[k].Cells[0, 1].Formula = "SUM(C1:E1)";
                // Example for CustomerA: B1 = 503.20 + 0 + 0 = 503.20, and B2 = 1648.50 from the
                // 61+ bucket alone.
                FpSpread1.Sheets[k].Cells[1, 1].Formula = "SUM(C2:E2)";
                FpSpread1.Sheets[k].Cells[2, 1].Formula = "SUM(C3:E3)";
                FpSpread1.Sheets[k].Cells[3, 1].Formula = "SUM(C4:E4)";

                // Set the sum of columns
                FpSpread1.Sheets[k].Cells[4, 1].Formula = "SUM(B1:B4)";
                // For CustomerA, C5 = 503.20 + 0 + 0 + 542.50 = 1045.70, and B5 at the line above
                // sums the row totals to 3089.40.
                FpSpread1.Sheets[k].Cells[4, 2].Formula = "SUM(C1:C4)";
                FpSpread1.Sheets[k].Cells[4, 3].Formula = "SUM(D1:D4)";
                FpSpread1.Sheets[k].Cells[4, 4].Formula = "SUM(E1:E4)";

                //Set the formulas as cell notes
                FpSpread1.Sheets[k].Cells[0, 1].Note = "SUM(C1:E1)";
                // Each note repeats its cell's formula text exactly, so any edit to a formula has
                // to be made in its note too.
                FpSpread1.Sheets[k].Cells[1, 1].Note = "SUM(C2:E2)";
                FpSpread1.Sheets[k].Cells[2, 1].Note = "SUM(C3:E3)";
                FpSpread1.Sheets[k].Cells[3, 1].Note = "SUM(C4:E4)";

                FpSpread1.Sheets[k].Cells[4, 1].Note = "SUM(B1:B4)";
                FpSpread1.Sheets[k].Cells[4, 2].Note = "SUM(C1:C4)";
                FpSpread1.Sheets[k].Cells[4, 3].Note = "SUM(D1:D4)";
                FpSpread1.Sheets[k].Cells[4, 4].Note = "SUM(E1:E4)";


                //Freeze the last row
                FpSpread1.Sheets[k].FrozenTrailingRowCount = 1;
                FpSpread1.Sheets[k].FrozenTrailingRowCount = 1;
            }




            // Set some reference calculations on the totals tab 
            FpSpread1.Sheets[3].Columns[1].CellType = currCelltype;
            // Totals sheet, whose name "Totals Sheet" contains a space, so it is never referenced
            // by name. Cell (r, c) here sums the same cell across the three customer sheets. For
            // example, C1 = 503.20 + 801.30 + 432.90 = 1737.40.
            FpSpread1.Sheets[3].Cells[4, 1, 4, 4].CellType = currCelltype;


            //Set the sum of rows using the cell References across tabs (Totals Sheet)
            FpSpread1.Sheets[3].Cells[0, 1].Formula = "SUM(CustomerA!C1, CustomerA!D1, CustomerA!E1, CustomerB!C1,CustomerB!D1,CustomerB!E1, CustomerC!C1,CustomerC!D1,CustomerC!E1)";
            // Row-total cells list all nine bucket cells one by one, because a range like C2:E2
            // cannot span several sheets.
            FpSpread1.Sheets[3].Cells[1, 1].Formula = "SUM(CustomerA!C2, CustomerA!D2, CustomerA!E2,CustomerB!C2, CustomerB!D2, CustomerB!E2,CustomerC!C2, CustomerC!D2, CustomerC!E2)";
            FpSpread1.Sheets[3].Cells[2, 1].Formula = "SUM(CustomerA!C3, CustomerA!D3, CustomerA!E3,CustomerB!C3, CustomerB!D3, CustomerB!E3,CustomerC!C3, CustomerC!D3, CustomerC!E3)";
            FpSpread1.Sheets[3].Cells[3, 1].Formula = "SUM(CustomerA!C4, CustomerA!D4, CustomerA!E4,CustomerB!C4, CustomerB!D4, CustomerB!E4,CustomerC!C4, CustomerC!D4, CustomerC!E4)";

            // Set the sum of columns using the cell reference across tabs 
            FpSpread1.Sheets[3].Cells[4, 1].Formula = "SUM(CustomerA!B1, CustomerA!B2, CustomerA!B3, CustomerA!B4, CustomerB!B1, CustomerB!B2, CustomerB!B3, CustomerB!B4,CustomerC!B1, CustomerC!B2, CustomerC!B3, CustomerC!B4)";
            // Column totals here add the twelve matching cells of the three customers, not the
            // four totals-sheet cells above them, so they do not depend on those cells.
            FpSpread1.Sheets[3].Cells[4, 2].Formula = "SUM(CustomerA!C1, CustomerA!C2, CustomerA!C3, CustomerA!C4, CustomerB!C1, CustomerB!C2, CustomerB!C3, CustomerB!C4,CustomerC!C1, CustomerC!C2, CustomerC!C3, CustomerC!C4)";
            FpSpread1.Sheets[3].Cells[4, 3].Formula = "SUM(CustomerA!D1, CustomerA!D2, CustomerA!D3, CustomerA!D4, CustomerB!D1, CustomerB!D2, CustomerB!D3, CustomerB!D4,CustomerC!D1, CustomerC!D2, CustomerC!D3, CustomerC!D4)";
            FpSpread1.Sheets[3].Cells[4, 4].Formula = "SUM(CustomerA!E1, CustomerA!E2, CustomerA!E3, CustomerA!E4, CustomerB!E1, CustomerB!E2, CustomerB!E3, CustomerB!E4,CustomerC!E1, CustomerC!E2, CustomerC!E3, CustomerC!E4)";

            // Per-bucket totals; these cells have no currency type set on this sheet, unlike
            // column B and row 5.
            FpSpread1.Sheets[3].Cells[0, 2].Formula = "SUM(CustomerA!C1, CustomerB!C1, CustomerC!C1)";
            FpSpread1.Sheets[3].Cells[0, 3].Formula = "SUM(CustomerA!D1, CustomerB!D1, CustomerC!D1)";
            FpSpread1.Sheets[3].Cells[0, 4].Formula = "SUM(CustomerA!E1, CustomerB!E1, CustomerC!E1)";

            FpSpread1.Sheets[3].Cells[1, 2].Formula = "SUM(CustomerA!C2, CustomerB!C2, CustomerC!C2)";
            FpSpread1.Sheets[3].Cells[1, 3].Formula = "SUM(CustomerA!D2, CustomerB!D2, CustomerC!D2)";
            FpSpread1.Sheets[3].Cells[1, 4].Formula = "SUM(CustomerA!E2, CustomerB!E2, CustomerC!E2)";

            FpSpread1.Sheets[3].Cells[2, 2].Formula = "SUM(CustomerA!C3, CustomerB!C3, CustomerC!C3)";
            FpSpread1.Sheets[3].Cells[2, 3].Formula = "SUM(CustomerA!D3, CustomerB!D3, CustomerC!D3)";
            FpSpread1.Sheets[3].Cells[2, 4].Formula = "SUM(CustomerA!E3, CustomerB!E3, CustomerC!E3)";

            FpSpread1.Sheets[3].Cells[3, 2].Formula = "SUM(CustomerA!C4, CustomerB!C4, CustomerC!C4)";
            FpSpread1.Sheets[3].Cells[3, 3].Formula = "SUM(CustomerA!D4, CustomerB!D4, CustomerC!D4)";
            FpSpread1.Sheets[3].Cells[3, 4].Formula = "SUM(CustomerA!E4, CustomerB!E4, CustomerC!E4)";



            // Set the formulas as cell notes (Totals Sheet)
            FpSpread1.Sheets[3].Cells[0, 2].Note = "SUM(CustomerA!C1, CustomerB!C1, CustomerC!C1)";
            FpSpread1.Sheets[3].Cells[0, 3].Note = "SUM(CustomerA!D1, CustomerB!D1, CustomerC!D1)";
            FpSpread1.Sheets[3].Cells[0, 4].Note = "SUM(CustomerA!E1, CustomerB!E1, CustomerC!E1)";

            FpSpread1.Sheets[3].Cells[1, 2].Note = "SUM(CustomerA!C2, CustomerB!C2, CustomerC!C2)";
            FpSpread1.Sheets[3].Cells[1, 3].Note = "SUM(CustomerA!D2, CustomerB!D2, CustomerC!D2)";
            FpSpread1.Sheets[3].Cells[1, 4].Note = "SUM(CustomerA!E2, CustomerB!E2, CustomerC!E2)";

            FpSpread1.Sheets[3].Cells[2, 2].Note = "SUM(CustomerA!C3, CustomerB!C3, CustomerC!C3)";
            FpSpread1.Sheets[3].Cells[2, 3].Note = "SUM(CustomerA!D3, CustomerB!D3, CustomerC!D3)";
            FpSpread1.Sheets[3].Cells[2, 4].Note = "SUM(CustomerA!E3, CustomerB!E3, CustomerC!E3)";

            FpSpread1.Sheets[3].Cells[3, 2].Note = "SUM(CustomerA!C4, CustomerB!C4, CustomerC!C4)";
            FpSpread1.Sheets[3].Cells[3, 3].Note = "SUM(CustomerA!D4, CustomerB!D4, CustomerC!D4)";
            FpSpread1.Sheets[3].Cells[3, 4].Note = "SUM(CustomerA!E4, CustomerB!E4, CustomerC!E4)";


            //add User-Defined Function 
            FpSpread1.Sheets[3].AddCustomFunction(new TaxValueFunctionInfo());
            // The function is registered on the totals sheet before the formula that calls it is
            // set. B5 is the grand total: 3089.40 + 2933.01 + 3405.30 = 9427.71. A2 holds the rate
            // 0.15 written just below, so the cell shows 9427.71 − 9427.71 × 0.15 = 8013.5535.
            FpSpread1.Sheets[3].Cells[4, 0].Formula = "TAXVALUE(B5, A2)"; //formula for user-defined function
            FpSpread1.Sheets[3].Cells[4, 0].Note = "TAXVALUE(B5, A2)";

            //Demonstrate how to use TaxValue function
            FpSpread1.Sheets[3].Cells[1, 0].Value = .15;
            // Labels A1 above the rate cell A2. On this sheet, InitSpread leaves column A's header
            // blank for the same reason.
            FpSpread1.Sheets[3].Cells[0, 0].Text = "Tax Rate";



            // Notes for column B and row 5 of the totals sheet, matching their formulas above.
            FpSpread1.Sheets[3].Cells[0, 1].Note = "SUM(CustomerA!C1, CustomerA!D1, CustomerA!E1, CustomerB!C1,CustomerB!D1,CustomerB!E1, CustomerC!C1,CustomerC!D1,CustomerC!E1)";
            FpSpread1.Sheets[3].Cells[1, 1].Note = "SUM(CustomerA!C2, CustomerA!D2, CustomerA!E2,CustomerB!C2, CustomerB!D2, CustomerB!E2,CustomerC!C2, CustomerC!D2, CustomerC!E2)";
            FpSpread1.Sheets[3].Cells[2, 1].Note = "SUM(CustomerA!C3, CustomerA!D3, CustomerA!E3,CustomerB!C3, CustomerB!D3, CustomerB!E3,CustomerC!C3, CustomerC!D3, CustomerC!E3)";
            FpSpread1.Sheets[3].Cells[3, 1].Note = "SUM(CustomerA!C4, CustomerA!D4, CustomerA!E4,CustomerB!C4, CustomerB!D4, CustomerB!E4,CustomerC!C4, CustomerC!D4, CustomerC!E4)";
            FpSpread1.Sheets[3].Cells[4, 1].Note = "SUM(CustomerA!B1, CustomerA!B2, CustomerA!B3, CustomerA!B4, CustomerB!B1, CustomerB!B2, CustomerB!B3, CustomerB!B4,CustomerC!B1, CustomerC!B2, CustomerC!B3, CustomerC!B4)";
            FpSpread1.Sheets[3].Cells[4, 2].Note = "SUM(CustomerA!C1, CustomerA!C2, CustomerA!C3, CustomerA!C4, CustomerB!C1, CustomerB!C2, CustomerB!C3, CustomerB!C4,CustomerC!C1, CustomerC!C2, CustomerC!C3, CustomerC!C4)";
            FpSpread1.Sheets[3].Cells[4, 3].Note = "SUM(CustomerA!D1, CustomerA!D2, CustomerA!D3, CustomerA!D4, CustomerB!D1, CustomerB!D2, CustomerB!D3, CustomerB!D4,CustomerC!D1, CustomerC!D2, CustomerC!D3, CustomerC!D4)";
            FpSpread1.Sheets[3].Cells[4, 4].Note = "SUM(CustomerA!E1, CustomerA!E2, CustomerA!E3, CustomerA!E4, CustomerB!E1, CustomerB!E2, CustomerB!E3, CustomerB!E4,CustomerC!E1, CustomerC!E2, CustomerC!E3, CustomerC!E4)";



            //Freeze the last row
            FpSpread1.Sheets[3].FrozenTrailingRowCount = 1;
        }

        /// <summary>
        /// Sets up sheet structure, formatting and sample data, and must run before SetFormulas.
        /// Sheets.Count = 4 grows the sheet collection so that indexes 0–3 used throughout exist.
        /// </summary>
        public void InitSpread()
        {
            int i;
            // Hides the tab-strip entry for inserting new sheets, so users keep the fixed set of
            // four.
            FpSpread1.TabStripInsertTab = false;
            FpSpread1.HorizontalScrollBarPolicy = ScrollBarPolicy.Always;
            FpSpread1.Sheets.Count = 4;

            // Add name to all of the sheets
            FpSpread1.Sheets[0].SheetName = "CustomerA";
            FpSpread1.Sheets[1].SheetName = "CustomerB";
            FpSpread1.Sheets[2].SheetName = "CustomerC";
            FpSpread1.Sheets[3].SheetName = "Totals Sheet";


            // The same layout is applied to all four sheets, index 3 included.
            for (i = 0; i <= 3; i++)
            {

                //Set default font 
                FpSpread1.Sheets[i].ColumnHeader.DefaultStyle.Font = new Font("Verdana", 8);
                FpSpread1.Sheets[i].RowHeader.DefaultStyle.Font = new Font("Verdana", 8);
                FpSpread1.Sheets[i].DefaultStyle.Font = new Font("Verdana", 8);

                //Set up the row and column count
                FpSpread1.Sheets[i].ColumnCount = 5;
                FpSpread1.Sheets[i].RowCount = 5;
                // Two header rows: the top one for grouped titles, the second for bucket names.
                FpSpread1.Sheets[i].ColumnHeader.RowCount = 2;



                //Span the header across two rows
                FpSpread1.Sheets[i].Models.ColumnHeaderSpan.Add(0, 0, 2, 1);
                // Column A on the totals sheet holds the tax rate and result rather than invoice
                // numbers, so it gets no header title.
                if (i != 3)
                    FpSpread1.Sheets[i].ColumnHeader.Cells[0, 0].Text = "Invoice";

                FpSpread1.Sheets[i].Models.ColumnHeaderSpan.Add(0, 1, 2, 1);
                FpSpread1.Sheets[i].ColumnHeader.Cells[0, 1].Text = "Total Due";

                // One cell spanning three columns in the top header row, set above the 0-30, 31-60
                // and 61+ labels in the second row.
                FpSpread1.Sheets[i].Models.ColumnHeaderSpan.Add(0, 2, 1, 3);
                FpSpread1.Sheets[i].ColumnHeader.Cells[0, 2].Text = "Aged Receivables";
                FpSpread1.Sheets[i].ColumnHeader.Cells[0, 2].Font = new Font("Verdana", 8, FontStyle.Bold | FontStyle.Italic);


                //Set Column Names
                FpSpread1.Sheets[i].ColumnHeader.Cells[1, 2].Text = "0-30";
                FpSpread1.Sheets[i].ColumnHeader.Cells[1, 3].Text = "31-60";
                FpSpread1.Sheets[i].ColumnHeader.Cells[1, 4].Text = "61+";

                int colWidth = 83;

                //Set background color 
                FpSpread1.Sheets[i].Columns[1].BackColor = System.Drawing.Color.NavajoWhite;
                FpSpread1.Sheets[i].Columns[2, 4].BackColor = System.Drawing.Color.Gainsboro;

                //Set column widths
                FpSpread1.Sheets[i].Columns[0].Width = 65;
                FpSpread1.Sheets[i].Columns[1].Width = colWidth;
                FpSpread1.Sheets[i].Columns[2].Width = colWidth;
                FpSpread1.Sheets[i].Columns[3].Width = colWidth;
                FpSpread1.Sheets[i].Columns[4].Width = colWidth;

                //Set border around sum cells
                FpSpread1.Sheets[i].Cells[4, 1, 4, 4].Border = new LineBorder(System.Drawing.Color.Red, 2);
                FpSpread1.Sheets[i].Cells[4, 1].Border = new LineBorder(System.Drawing.Color.Red, 2);
            }

            //Sheet 1 - Invoices
            FpSpread1.Sheets[0].Cells[0, 0].Text = "10365";
            // Invoice numbers are written as text, so they take no part in any SUM.
            FpSpread1.Sheets[0].Cells[1, 0].Text = "10507";
            FpSpread1.Sheets[0].Cells[2, 0].Text = "10535";
            FpSpread1.Sheets[0].Cells[3, 0].Text = "10573";

            // Arguments are sheet, row, column and amount. Each invoice row gets exactly one
            // non-zero bucket, with zeros written into the others so every bucket cell is
            // currency-formatted.
            AddAmount(0, 0, 2, 503.20);
            AddAmount(0, 0, 3, 0);
            AddAmount(0, 0, 4, 0);
            AddAmount(0, 1, 2, 0);
            AddAmount(0, 1, 3, 0);
            AddAmount(0, 1, 4, 1648.50);
            AddAmount(0, 2, 2, 0);
            AddAmount(0, 2, 3, 395.20);
            AddAmount(0, 2, 4, 0);
            AddAmount(0, 3, 2, 542.50);
            AddAmount(0, 3, 3, 0);
            AddAmount(0, 3, 4, 0);



            //Sheet 2 - Customer B
            FpSpread1.Sheets[1].Cells[0, 0].Text = "11365";
            FpSpread1.Sheets[1].Cells[1, 0].Text = "11507";
            FpSpread1.Sheets[1].Cells[2, 0].Text = "11535";
            FpSpread1.Sheets[1].Cells[3, 0].Text = "11573";

            AddAmount(1, 0, 2, 801.30);
            AddAmount(1, 0, 3, 0);
            AddAmount(1, 0, 4, 0);
            AddAmount(1, 1, 2, 0);
            AddAmount(1, 1, 3, 0);
            AddAmount(1, 1, 4, 1234.90);
            AddAmount(1, 2, 2, 0);
            AddAmount(1, 2, 3, 295.60);
            AddAmount(1, 2, 4, 0);
            AddAmount(1, 3, 2, 601.21);
            AddAmount(1, 3, 3, 0);
            AddAmount(1, 3, 4, 0);



            //Sheet 3 - Customer C
            FpSpread1.Sheets[2].Cells[0, 0].Text = "12365";
            FpSpread1.Sheets[2].Cells[1, 0].Text = "12507";
            FpSpread1.Sheets[2].Cells[2, 0].Text = "12535";
            FpSpread1.Sheets[2].Cells[3, 0].Text = "12573";

            AddAmount(2, 0, 2, 432.90);
            AddAmount(2, 0, 3, 0);
            AddAmount(2, 0, 4, 0);
            AddAmount(2, 1, 2, 0);
            AddAmount(2, 1, 3, 0);
            AddAmount(2, 1, 4, 2005.30);
            AddAmount(2, 2, 2, 0);
            AddAmount(2, 2, 3, 291.70);
            AddAmount(2, 2, 4, 0);
            AddAmount(2, 3, 2, 675.40);
            AddAmount(2, 3, 3, 0);
            AddAmount(2, 3, 4, 0);

        }

        /// <summary>
        /// Writes a numeric value and gives that single cell a new two-decimal currency type with
        /// the same settings SetFormulas uses for columns. Sheet, row and column are used directly
        /// as indexes.
        /// </summary>
        public void AddAmount(int sheet, int row, int col, double amt)
        {
            CurrencyCellType currCelltype = new CurrencyCellType();

            FpSpread1.Sheets[sheet].Cells[row, col].Value = amt;

            // Currency Cell Type
            currCelltype.DecimalPlaces = 2;
            currCelltype.FixedPoint = true;
            currCelltype.LeadingZero = LeadingZero.UseRegional;
            FpSpread1.Sheets[sheet].Cells[row, col].CellType = currCelltype;
        }

        /// <summary>
        /// Links the formula bar to the grid while checked and unlinks it when cleared.
        /// </summary>
        private void checkBox1_CheckedChanged(object sender, EventArgs e)
        {
            if (((CheckBox)sender).Checked)
            {
                formulaTextBox1.Attach(FpSpread1); // Attaching the formulatextbox to the view
                // Starts and at once cancels editing on the active cell right after attaching,
                // with no value entered.
                FpSpread1.StartCellEditing(null, false);
                FpSpread1.CancelCellEditing();
            }
            else
            {
                formulaTextBox1.Detach();
                // Clears text left in the box from the last cell it showed.
                formulaTextBox1.ResetText();
            }
        }

        /// <summary>
        /// Disposes designer components, then removes the formula text box from the form's controls
        /// unless it is already disposing, and then lets the base form finish.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            if ((formulaTextBox1 != null) && !formulaTextBox1.Disposing)
            {
                this.Controls.Remove(formulaTextBox1);
            }
            base.Dispose(disposing);
        }
        /// <summary>
        /// The reference style is set to R1C1 and then to A1. The later A1 setting is the one that
        /// matters, since every formula in SetFormulas uses A1 notation such as C1:E1.
        /// </summary>
        private void InitializeComponent()
        {
            FarPoint.Win.Spread.NoPrinterPrintInfo noPrinterPrintInfo1 = new FarPoint.Win.Spread.NoPrinterPrintInfo();
            this.SheetView1 = new FarPoint.Win.Spread.SheetView();
            this.FpSpread1 = new FarPoint.Win.Spread.FpSpread();
            this.formulaTextBox1 = new FarPoint.Win.Spread.FormulaTextBox();
            this.checkBox1 = new System.Windows.Forms.CheckBox();
            ((System.ComponentModel.ISupportInitialize)(this.SheetView1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1)).BeginInit();
            this.SuspendLayout();
            // 
            // SheetView1
            // 
            this.SheetView1.Reset();
            this.SheetView1.SheetName = "Sheet1";
            this.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1;
            noPrinterPrintInfo1.Bounds = new System.Drawing.Rectangle(0, 0, 816, 11);
            noPrinterPrintInfo1.HardMarginX = 0F;
            noPrinterPrintInfo1.HardMarginY = 0F;
            noPrinterPrintInfo1.SupportColor = true;
            this.SheetView1.PrintInfo.NoPrinterSetting = noPrinterPrintInfo1;
            this.SheetView1.PrintInfo.ZoomFactor = 1F;
            this.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1;
            // 
            // FpSpread1
            // 
            this.FpSpread1.AccessibleDescription = "";
            this.FpSpread1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
            | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            this.FpSpread1.Location = new System.Drawing.Point(0, 59);
            this.FpSpread1.Name = "FpSpread1";
            this.FpSpread1.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.SheetView1});
            this.FpSpread1.Size = new System.Drawing.Size(743, 413);
            this.FpSpread1.TabIndex = 13;
            // 
            // formulaTextBox1
            // 
            this.formulaTextBox1.Location = new System.Drawing.Point(12, 30);
            this.formulaTextBox1.Multiline = false;
            this.formulaTextBox1.Name = "formulaTextBox1";
            this.formulaTextBox1.Size = new System.Drawing.Size(340, 23);
            this.formulaTextBox1.TabIndex = 24;
            // 
            // checkBox1
            // 
            this.checkBox1.AutoSize = true;
            this.checkBox1.Location = new System.Drawing.Point(12, 7);
            this.checkBox1.Name = "checkBox1";
            this.checkBox1.Size = new System.Drawing.Size(188, 17);
            this.checkBox1.TabIndex = 25;
            this.checkBox1.Text = "Attach Formula TextBox to Spread";
            this.checkBox1.UseVisualStyleBackColor = true;
            this.checkBox1.CheckedChanged += new System.EventHandler(this.checkBox1_CheckedChanged);
            // 
            // Formulas
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.BackColor = System.Drawing.Color.White;
            this.ClientSize = new System.Drawing.Size(743, 471);
            this.Controls.Add(this.checkBox1);
            this.Controls.Add(this.formulaTextBox1);
            this.Controls.Add(this.FpSpread1);
            this.Name = "Formulas";
            this.Text = "Formulas";
            this.Load += new System.EventHandler(this.Fomulas_Load);
            ((System.ComponentModel.ISupportInitialize)(this.SheetView1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        /// <summary>
        /// Custom function added to the totals sheet as TAXVALUE, taking one or two arguments. It
        /// returns the first value reduced by a tax fraction, so TAXVALUE(100, 0.2) gives 80 and
        /// TAXVALUE(100) gives 85 using the built-in 0.15.
        /// </summary>
        public class TaxValueFunctionInfo : FunctionInfo
        {
            public override string Name
            {
                get { return "TAXVALUE"; }
            }

            public override int MinArgs
            {
                get { return 1; }
            }

            public override int MaxArgs
            {
                get { return 2; }
            }

            public override object Evaluate(object[] args)
            {
                double value = CalcConvert.ToDouble(args[0]);
                double tax = args.Length > 1 ? CalcConvert.ToDouble(args[1]) : .15;

                return value - value * tax;
            }
        }
    }
}
