/*
 * Builds a read-only sales report for one country in a spreadsheet control and lets the user print
 * it, save it as a PDF or export it to an Excel file. The field initializers load salesperson data
 * and country totals before the constructor body runs. The constructor then styles the sheet,
 * creates the shared currency and percent cell types and calls GenerateReport. GenerateReport
 * appends rows below the sheet's existing title row and hands off to GenerateReportBySalesperson,
 * which adds one block per salesperson and closes with the country total. The button handlers only
 * format or export whatever the sheet already holds.
 */
using System;
using FarPoint.Win;
using FarPoint.Win.Spread;
using System.Collections;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread.CellType;
using FarPoint.Excel;
using System.Diagnostics;

namespace FarPoint.Demo
{
    public partial class ReportByCountry : System.Windows.Forms.Form
    {

        /// <summary>
        /// Reassigned for each salesperson in GenerateReportBySalesperson, so after the report is
        /// built it holds only the last query's rows.
        /// </summary>
        DataTable dtSales;
        /// <summary>
        /// The cell types are created before GenerateReport because the report cells are assigned
        /// them; if the order were swapped, those cells would get null cell types.
        /// </summary>
        public ReportByCountry(string countryName)
        {
            //
            // Required for Windows Form Designer support
            //
            InitializeComponent();
            // Runs after InitializeComponent, so its settings replace the designer's, such as the
            // vertical scroll bar policy.
            InitSpread();
            currenty = new CurrencyCellType();
            currenty.DecimalPlaces = 2;
            p = new PercentCellType();
            p.DecimalPlaces = 2;
            GenerateReport(countryName);

            this.BackColor = Color.White;
        }
        private void InitSpread()
        {
            // hide the gridlines
            fpSpread1.ActiveSheet.HorizontalGridLine = new GridLine(GridLineType.None);
            fpSpread1.ActiveSheet.VerticalGridLine = new GridLine(GridLineType.None);

			// setting the scroll bars
			fpSpread1.HorizontalScrollBarPolicy = ScrollBarPolicy.AsNeeded;
			// The designer sets this to AsNeeded, and this line replaces it, so the vertical
			// scroll bar never appears.
			fpSpread1.VerticalScrollBarPolicy = ScrollBarPolicy.Never;

			// Turn off the interface renderer
			fpSpread1.InterfaceRenderer = null;
			fpSpread1.ActiveSheet.GrayAreaBackColor = Color.White;
            // With the sheet read-only, the user can view and select the generated report but
            // cannot edit it.
            fpSpread1.ActiveSheet.OperationMode = OperationMode.ReadOnly;
        }
        ~ReportByCountry()
        {
            sfDlg.Dispose();
        }

        private void btnPrint_Click(object sender, System.EventArgs e)
        {
            // A new PrintInfo replaces the designer's, whose Preview is true, so with Preview
            // false here the sheet goes straight to the printer.
            PrintInfo pInf = new PrintInfo();
            pInf.ShowColumnHeader = PrintHeader.PrintOnce;
            pInf.ShowRowHeader = PrintHeader.PrintOnce;
            pInf.Preview = false;
            pInf.Centering = Centering.Horizontal;
            pInf.ShowBorder = false;
            pInf.Margin.Top = 30;
            fpSpread1.ActiveSheet.PrintInfo = pInf;
            // Prints sheet index 0, the only sheet the designer adds.
            fpSpread1.PrintSheet(0);
        }

        private void btnPrintPdf_Click(object sender, System.EventArgs e)
        {
            // Uses the shared sfDlg field, with a default file name offered to the user.
            sfDlg.Filter = "PDF Files | *.pdf";
            sfDlg.FileName = "report.pdf";
            if (sfDlg.ShowDialog() == DialogResult.OK)
            {
                PrintInfo pInf = new PrintInfo();
                pInf.ShowColumnHeader = PrintHeader.PrintOnce;
                pInf.ShowRowHeader = PrintHeader.PrintOnce;
                pInf.PrintToPdf = true;
                pInf.Centering = Centering.Horizontal;
                pInf.ShowBorder = false;
                pInf.Margin.Top = 30;
                pInf.PdfFileName = sfDlg.FileName;
                fpSpread1.ActiveSheet.PrintInfo = pInf;
                // With PrintToPdf set, this call writes the sheet to PdfFileName instead of
                // sending it to a printer.
                fpSpread1.PrintSheet(0);
                //open the generated file. Your machine must have
                //a PDF reader installed.
                try
                {
                    // Starting a process on the PDF path opens it with the program associated with
                    // .pdf files. The empty catch ignores any failure, so the file is still saved
                    // when no reader is present.
                    Process process = new Process();
                    process.StartInfo.FileName = sfDlg.FileName;
                    process.StartInfo.WindowStyle = ProcessWindowStyle.Normal;
                    process.Start();
                }
                catch { }
            }
        }

        private void btnClose_Click(object sender, System.EventArgs e)
        {
            this.Close();
        }

        /// <summary>
        /// Field initializers run before the constructor body, so all three collections are filled
        /// before GenerateReport reads them.
        /// </summary>
        private string[] countries = FpNorthWind.Report.GetAllCountries();
        /// <summary>
        /// Keyed by salesperson; each value is an object array whose element 1 is shown as the name
        /// and whose element 0 is the divisor for each order's share of that salesperson's total.
        /// </summary>
        private Hashtable salesTriple = FpNorthWind.Report.GetSalesTriple();
        /// <summary>
        /// Maps a country name to its sales total; the report divides by this and also sums every
        /// entry for the grand total.
        /// </summary>
        private Hashtable countryTotal = FpNorthWind.Report.GetCountryTotals();

        SaveFileDialog sfDlg = new SaveFileDialog();
        /// <summary>
        /// One instance is shared by every amount cell; it is configured once in the constructor
        /// with two decimal places.
        /// </summary>
        CurrencyCellType currenty;
        /// <summary>
        /// Shared by every percent cell; it displays a fraction such as 0.25 as 25.00%.
        /// </summary>
        PercentCellType p;

        /// <summary>
        /// Appends rows after the designer's single title row. The country heading row spans
        /// columns 0 and 1 and has only a light gray bottom border.
        /// </summary>
        private void GenerateReport(string countryName)
        {
            // populate the country title

            fpSpread1.ActiveSheet.RowCount += 1;
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].Value = "Country: " + countryName;
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].ColumnSpan = 2;
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].Font = new Font("Tahoma", 12, FontStyle.Bold | FontStyle.Italic);
            fpSpread1.ActiveSheet.Rows[fpSpread1.ActiveSheet.RowCount - 1].Border = new LineBorder(Color.LightGray, 2, false, false, false, true);
            // Fits the row to its 12 pt bold italic text.
            fpSpread1.ActiveSheet.Rows[fpSpread1.ActiveSheet.RowCount - 1].Height = fpSpread1.ActiveSheet.GetPreferredRowHeight(fpSpread1.ActiveSheet.RowCount - 1);

            // Saves the current cursor so it can be put back once all salesperson blocks are
            // built.
            Cursor currentCursor = Cursor;
            Cursor = Cursors.WaitCursor;
            // populate the report
            GenerateReportBySalesperson(countryName);
            Cursor = currentCursor;
        }
        /// <summary>
        /// For each salesperson with orders in the country, appends a name header, a 5-pixel
        /// separator, column headings, one row per order, a subtotal row and a 16-pixel spacer.
        /// After the loop it adds the country total and that total's share of all countries.
        /// </summary>
        private void GenerateReportBySalesperson(string countryName)
        {

            string fullname;
            // Keys 1 through 9 are both passed to GetSalesByCountry and used to look up
            // salesTriple, so a salesperson outside this range is never reported.
            for (int i = 1; i <= 9; i++)
            {
                // get the sales data
                dtSales = FpNorthWind.Report.GetSalesByCountry(countryName, i);

                // if there are recordrows
                if (dtSales.Rows.Count > 0)
                {
                    // add new row
                    fpSpread1.ActiveSheet.RowCount += 1;

                    // populate the sales person header for this new order
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 1].Value = "Sales person: ";
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 1].Font = new Font("Tahoma", 10, FontStyle.Bold);
                    // Takes element 1 of this salesperson's entry as the name, used here and again
                    // in the subtotal label.
                    fullname = ((Object[])salesTriple[i])[1].ToString();
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 2].Value = fullname;
                    // is exceeded goal row
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].Value = "Exceeded Goal!";
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].Font = new Font("Tahoma", 10, FontStyle.Italic);
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].HorizontalAlignment = CellHorizontalAlignment.Right;
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].ForeColor = Color.Red;
                    // Draws a red line under columns 1 to 4 of the header row.
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 1, fpSpread1.ActiveSheet.RowCount - 1, 4].Border = new LineBorder(Color.Red, 1, false, false, false, true);

                    // add a new row for the separator line
                    fpSpread1.ActiveSheet.RowCount += 1;
                    // set the height of the rows to 5 also add border to create line
                    fpSpread1.ActiveSheet.Rows[fpSpread1.ActiveSheet.RowCount - 1].Height = 5;
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 2, fpSpread1.ActiveSheet.RowCount - 1, 5].Border = new DoubleLineBorder(Color.Black, false, false, false, true);

                    // add a new row for the data headers
                    fpSpread1.ActiveSheet.RowCount += 1;
                    // order id header
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 2].Text = "Order ID:";
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 2].Font = new Font("Tahoma", 10, FontStyle.Bold);
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 2].HorizontalAlignment = CellHorizontalAlignment.Center;
                    // extended price header of order line item
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].Text = "Sales Amount:";
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].Font = new Font("Tahoma", 10, FontStyle.Bold);
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].HorizontalAlignment = CellHorizontalAlignment.Center;
                    // percent of salesperson header
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].Text =
                        "Percent of Salesperson's Total:";
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].Font = new Font("Tahoma", 10, FontStyle.Bold);
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].HorizontalAlignment = CellHorizontalAlignment.Center;
                    // percent of country total header
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].Text =
                        "Percent of Country Total:";
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].Font = new Font("Tahoma", 10, FontStyle.Bold);
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].HorizontalAlignment = CellHorizontalAlignment.Center;
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 2, fpSpread1.ActiveSheet.RowCount - 1, 5].Border = new DoubleLineBorder(Color.Black, false, false, false, true);

                    // Both sums start again for each salesperson: totalExtPrice adds the amounts
                    // and pct adds the shares of the country total.
                    Decimal totalExtPrice = 0;
                    double pct = 0;
                    // iterate through all the orders
                    for (int j = 0; j < dtSales.Rows.Count; j++)
                    {
                        fpSpread1.ActiveSheet.RowCount += 1;

                        // set the order id
                        fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 2].Value = dtSales.Rows[j]["OrderID"];
                        fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].CellType = currenty;
                        fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].Value = dtSales.Rows[j]["Total"];

                        fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].CellType = p;
                        // The salesperson total is found with the row's EmployeeID value, so the
                        // lookup succeeds only when that value equals a key in salesTriple.
                        // Example: an order of 250 against a salesperson total of 1000 gives 0.25,
                        // shown as 25.00%.
                        fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 4].Value =
                            Convert.ToDecimal(dtSales.Rows[j]["Total"]) /
                            Convert.ToDecimal(((Object[])salesTriple[dtSales.Rows[j]["EmployeeID"]])[0]);

                        fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].CellType = p;
                        // Example: 250 out of a country total of 5000 gives 0.05, shown as 5.00%.
                        fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].Value =
                            Convert.ToDouble(dtSales.Rows[j]["Total"]) / Convert.ToDouble(countryTotal[countryName]);

                        // Reads back the decimal stored in the amount cell, so the subtotal uses
                        // the same value shown above it.
                        totalExtPrice +=
                            Convert.ToDecimal(fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].Value);
                        pct +=
                            (double)(fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].Value);
                    }
                    fpSpread1.ActiveSheet.RowCount += 1;
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 1].Value =
                        "Total for " + fullname + ":";
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 1].ColumnSpan = 2;
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 1].Font = new Font("Tahoma", 10, FontStyle.Bold);
                    // Draws only the top edge, a rule above the subtotal amount.
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].Border = new LineBorder(Color.Black, 1, false, true, false, false);
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].Value = totalExtPrice;
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].CellType = currenty;
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].Border = new LineBorder(Color.Black, 1, false, true, false, false);
                    // Example: orders of 0.05 and 0.03 of the country total give 0.08, shown as
                    // 8.00%.
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].Value = pct;
                    fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 5].CellType = p;
                    // The spacer row's bottom border ends one salesperson's block.
                    fpSpread1.ActiveSheet.RowCount += 1;
                    fpSpread1.ActiveSheet.Rows[fpSpread1.ActiveSheet.RowCount - 1].Height = 16;
                    fpSpread1.ActiveSheet.Rows[fpSpread1.ActiveSheet.RowCount - 1].Border = new LineBorder(Color.Black, 1, false, false, false, true);


                } // if no row do not show anything
            }
            fpSpread1.ActiveSheet.RowCount += 1;
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].Value = "Total for " + countryName;
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].ColumnSpan = 2;
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].Font = new Font("Tahoma", 10, FontStyle.Bold);
            // The country total comes from countryTotal rather than from the subtotals above it.
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].Value = countryTotal[countryName];
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].CellType = currenty;
            fpSpread1.ActiveSheet.RowCount += 1;
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].Value = "Percent " + countryName + " is of Grand Total:";
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].Font = new Font("Tahoma", 10, FontStyle.Bold);
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 0].ColumnSpan = 3;
            // Sums every country's total as the grand total. Example: a country at 5000 out of a
            // grand total of 50000 gives 0.10, shown as 10.00%.
            double total = 0;
            IEnumerator he = countryTotal.GetEnumerator();
            // Stops at the end of the table or at the first null entry.
            while (he.MoveNext() && he.Current != null)
            {
                total += Convert.ToDouble(((DictionaryEntry)he.Current).Value);
            }
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].Value = Convert.ToDouble(countryTotal[countryName]) / total;
            fpSpread1.ActiveSheet.Cells[fpSpread1.ActiveSheet.RowCount - 1, 3].CellType = p;

        }

        private void btnExportExcel_Click(object sender, EventArgs e)
        {
            // This local dialog hides the sfDlg field inside this handler, so the PDF dialog's
            // filter and file name are unaffected.
            SaveFileDialog sfDlg = new SaveFileDialog();
            sfDlg.Filter = "excel files (*.xls)|*.xls";
            sfDlg.FilterIndex = 2;
            // Restores the process's current directory after the dialog closes.
            sfDlg.RestoreDirectory = true;
            if (sfDlg.ShowDialog() == DialogResult.OK)
            {
                string excelFile = sfDlg.FileName;
                // Writes the sheet's current contents to the chosen file with no extra save
                // options.
                this.fpSpread1.SaveExcel(excelFile, ExcelSaveFlags.NoFlags);
            }
        }
    }
}
