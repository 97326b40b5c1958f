/*
 * Drives the demo's main window through xUnit facts. The constructor points the Northwind database
 * at a fresh temporary folder, sets the thread culture to en-US, shows MainForm and gives it the X
 * input focus, and Dispose undoes each of these. The facts reach the MDI child forms' designer
 * fields through Grid.Field. They stand in for clicks, drags and focus changes by calling
 * protected On... handlers through Grid.Raise, and they answer modal windows through
 * Dialogs.Answer with handlers that press buttons or fill file dialogs. Results are checked on the
 * sheets shown, on what FpNorthWind reads back, and on the exported PDF and Excel files.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using FarPoint.Demo;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Model;
using NPOI.HSSF.UserModel;
using Xunit;
using static Samples.Tests.Grid;

namespace Samples.Tests
{
    /// <summary>
    /// Part 001 (FpWinEntry): each test starts the main window as Program.Main makes it, on a fresh database made from
    /// Data/Northwind.sql, gives it the focus and works the forms as a user would.
    /// </summary>
    public class FarPointDemoTests : IDisposable
    {
        /// <summary>
        /// The "N" format gives 32 hex digits with no dashes, so each test instance (xUnit makes
        /// one per fact) gets its own database file and export folder.
        /// </summary>
        readonly string folder = Path.Combine(Path.GetTempPath(), "fpdemo-" + Guid.NewGuid().ToString("N"));
        /// <summary>
        /// Captured before the constructor sets en-US, so Dispose can put back the runner's
        /// culture.
        /// </summary>
        readonly CultureInfo culture = Thread.CurrentThread.CurrentCulture;
        MainForm main;

        public FarPointDemoTests()
        {
            Directory.CreateDirectory(folder);
            // Set before MainForm is made, because the orders list is already open and filled by
            // the time the constructor returns.
            FpNorthWind.Database.FilePath = Path.Combine(folder, "Northwind.db");
            // The expected texts ("$25.50", "12.5", "30 items were listed.") assume en-US currency
            // and decimal formats.
            Thread.CurrentThread.CurrentCulture = new CultureInfo("en-US");
            main = new MainForm();
            main.Show();
            // Called after Show, so the window exists on screen when X is asked to focus it.
            GiveFocus(main);
        }

        public void Dispose()
        {
            // Disposing the main window also takes down its MDI children and any form a fact left
            // open.
            main.Dispose();
            Thread.CurrentThread.CurrentCulture = culture;
            // An IOException while deleting leaves the folder in the temp directory and does not
            // fail the test.
            try { Directory.Delete(folder, true); } catch (IOException) { }
        }

        [Fact]
        public void OrdersListShowsAllOrdersSearchNarrowsItAndItSortsAndGroupsByAColumn()
        {
            // Single throws unless exactly one orders list is open, which is the state MainForm
            // starts in.
            var list = main.MdiChildren.OfType<DataTemplate>().Single();
            var sheet = Field<FpSpread>(list, "listSpread").ActiveSheet;
            Assert.Equal("30 items were listed.", Field<ToolStripLabel>(list, "toolStripLabel2").Text);
            Assert.True(Field<ToolStripTextBox>(list, "tstxtSearch").TextBox.Width > 100);
            Assert.Equal(30, sheet.RowCount);
            // The column is found by its tag rather than a fixed index, so the check holds
            // wherever OrderID sits.
            Assert.Equal(10248, sheet.Cells[0, sheet.Columns["OrderID"].Index].Value);

            // Grouping by two columns in turn replaces the sheet's data model with a
            // GroupDataModel.
            Field<ToolStripMenuItem>(list, "toolStripMenuItemCustomer").PerformClick();
            Field<ToolStripMenuItem>(list, "toolStripMenuItemShipCountry").PerformClick();
            Assert.IsType<GroupDataModel>(sheet.Models.Data);
            // In the grouped model the scroll bar's maximum is the index of the last row, so group
            // header rows count too.
            Assert.Equal(sheet.RowCount - 1, Field<ScrollBar>(Field<FpSpread>(list, "listSpread"), "vScroll").Maximum);
            Field<ToolStripTextBox>(list, "tstxtSearch").Text = "USA";
            // The search is only applied once queued messages have been handled, so the loop is
            // pumped for 700 ms before the rows are read.
            Pump(700);
            // A search turns grouping off, which the unchecked menu item shows.
            Assert.False(Field<ToolStripMenuItem>(list, "showInGroupsToolStripMenuItem").Checked);
            int country = sheet.Columns["ShipCountry"].Index;
            Assert.Equal(9, sheet.RowCount);
            Assert.Equal("9 items were listed.", Field<ToolStripLabel>(list, "toolStripLabel2").Text);
            Assert.All(Enumerable.Range(0, 9), r => Assert.Equal("USA", sheet.Cells[r, country].Value));

            int freight = sheet.Columns["Freight"].Index;
            // A right click on the Freight header makes it the column the sort menu item acts on.
            ClickHeader(Field<FpSpread>(list, "listSpread"), freight);
            Field<ToolStripMenuItem>(list, "sortDescendingToolStripMenuItem").PerformClick();
            var amounts = Enumerable.Range(0, 9).Select(r => Convert.ToDecimal(sheet.Cells[r, freight].Value)).ToList();
            // Compared against its own descending sort; OrderByDescending is stable, so equal
            // amounts still match.
            Assert.Equal(amounts.OrderByDescending(a => a), amounts);

            Field<ToolStripMenuItem>(list, "toolStripMenuItemShipCity").PerformClick();
            var grouped = Assert.IsType<GroupDataModel>(sheet.Models.Data);
            int city = sheet.Columns["ShipCity"].Index;
            // IsGroupHeader serves directly as the row filter; the city column of a header row
            // holds its label and count, here 4 + 5 = 9 rows.
            var headers = Enumerable.Range(0, sheet.RowCount).Where(grouped.IsGroupHeader).Select(r => sheet.Cells[r, city].Text).ToList();
            Assert.Equal(new[] { "Eugene (4 items)", "Portland (5 items)" }, headers);

            // Ungrouping returns to a plain model but keeps the search, so all 9 USA rows remain.
            Field<ToolStripMenuItem>(list, "showInGroupsToolStripMenuItem").PerformClick();
            Assert.IsType<DefaultSheetDataModel>(sheet.Models.Data);
            Assert.Equal(9, sheet.RowCount);
        }

        [Fact]
        public void AddedOrderComputesItsLinesAndIsStoredAndListed()
        {
            var list = main.MdiChildren.OfType<DataTemplate>().Single();
            Field<ToolStripButton>(list, "tsbtnAdd").PerformClick();
            var order = main.MdiChildren.OfType<Orders>().Single();
            Assert.Equal("* 10278", Field<Label>(order, "labelOrderID").Text);
            Assert.Equal("Alpha Foods", Field<TextBox>(order, "txtShipTo").Text);
            Assert.Equal("Nora, Adams", Field<ComboBox>(order, "salesCombo").Text);

            var grid = Field<FpSpread>(order, "listSpread");
            // Picking the product fills its unit price, 10, in column 1.
            PickProduct(grid, 0, "Aniseed Syrup");
            Assert.Equal(10m, grid.ActiveSheet.Cells[0, 1].Value);
            grid.ActiveSheet.Cells[0, 2].Text = "3";
            grid.ActiveSheet.Cells[0, 3].Text = "15%";
            // Line total: 3 × $10.00 × (1 − 0.15) = $25.50.
            Assert.Equal("$25.50", grid.ActiveSheet.Cells[0, 4].Text);
            PickProduct(grid, 1, "Amber Ale");
            // The second line adds $14.00, so the subtotal is $25.50 + $14.00 = $39.50.
            Assert.Equal("$39.50", Field<TextBox>(order, "txtSub").Text);
            // Picking a product that is already on the order brings up a message and leaves row
            // 2's product cell empty.
            var duplicate = Dialogs.Answer(() => PickProduct(grid, 2, "Amber Ale"));
            Assert.Contains(duplicate, s => s.Contains("You have selected a duplicated product to order."));
            Assert.Null(grid.ActiveSheet.Cells[2, 0].Value);

            var freight = Field<TextBox>(order, "txtFreight");
            freight.Text = "12.5";
            // Nothing in the test moves the focus, so the leave handler is called directly; it
            // formats the freight as currency and updates the total: $39.50 + $12.50 = $52.00.
            Raise(freight, "OnLeave", EventArgs.Empty);
            Assert.Equal("$12.50", freight.Text);
            Assert.Equal("$52.00", Field<TextBox>(order, "txtTotal").Text);

            var seen = Dialogs.Answer(() => Field<Button>(order, "btnOK").PerformClick());
            Assert.Contains(seen, s => s.Contains("New order has been entered."));
            // A successful save closes and disposes the order form, and the new order is appended
            // as row 30, the 31st row.
            Assert.True(order.IsDisposed);
            var sheet = Field<FpSpread>(list, "listSpread").ActiveSheet;
            Assert.Equal(31, sheet.RowCount);
            Assert.Equal(10278, sheet.Cells[30, sheet.Columns["OrderID"].Index].Value);
            Assert.Equal("31 items were listed.", Field<ToolStripLabel>(list, "toolStripLabel2").Text);

            var stored = FpNorthWind.Orders.GetOrderByID(10278);
            // The stored customer is the bill customer's ID, and ShippedDate stays null for a new
            // order.
            Assert.Equal("ALPHA", stored["Customer"]);
            Assert.Equal(12.5m, stored["Freight"]);
            Assert.Equal(DBNull.Value, stored["ShippedDate"]);
            var lines = FpNorthWind.OrderDetails.FindOrderDetailsExc(10278);
            // Product IDs are stored in the order the lines were entered.
            Assert.Equal(new object[] { 4, 2 }, lines.Rows.Cast<DataRow>().Select(r => r["ProductID"]).ToArray());
            // The discount comes back as a double (0.15), not as the "15%" text typed.
            Assert.Equal(0.15, lines.Rows[0]["Discount"]);
        }

        [Fact]
        public void OrderWithoutACustomerIsNotSaved()
        {
            var list = main.MdiChildren.OfType<DataTemplate>().Single();
            Field<ToolStripButton>(list, "tsbtnAdd").PerformClick();
            var order = main.MdiChildren.OfType<Orders>().Single();
            // Clearing the bill combo while ship-to still has text isolates the missing-customer
            // check.
            Field<ComboBox>(order, "billCombo").SelectedIndex = -1;
            Field<TextBox>(order, "txtShipTo").Text = "Someone";

            var seen = Dialogs.Answer(() => Field<Button>(order, "btnOK").PerformClick());

            Assert.Contains(seen, s => s.Contains("Please select the Bill info."));
            // The refused save leaves the form open and adds nothing, so the database still holds
            // 30 orders.
            Assert.False(order.IsDisposed);
            Assert.Equal(30, FpNorthWind.Orders.SelectAll().Rows.Count);
        }

        [Fact]
        public void EditedOrderIsSavedAndADeletedOrderIsGoneAfterReopening()
        {
            var list = main.MdiChildren.OfType<DataTemplate>().Single();
            var grid = Field<FpSpread>(list, "listSpread");
            int row = RowOf(grid.ActiveSheet, "OrderID", 10250);
            // The row must be selected before Edit, because Edit opens the selected order.
            ClickCell(grid, row);
            Field<ToolStripButton>(list, "tsbtnEdit").PerformClick();
            var order = main.MdiChildren.OfType<Orders>().Single();
            var saved = FpNorthWind.Orders.GetOrderByID(10250);
            Assert.Equal("10250", Field<Label>(order, "labelOrderID").Text);
            Assert.Equal("CORNE", ((DataRowView)Field<ComboBox>(order, "billCombo").SelectedItem)["CustomerID"]);
            // Maps each stored shipper name to the radio button field that should be checked for
            // it.
            var shipper = new Dictionary<string, string> { { "Speedy Express", "radioSpeedy" }, { "United Package", "radioUnited" }, { "Federal Shipping", "radioFederal" } };
            Assert.True(Field<RadioButton>(order, shipper[(string)saved["Shipper"]]).Checked);
            // The order's grid has one row more than the stored lines.
            Assert.Equal(FpNorthWind.OrderDetails.FindOrderDetailsExc(10250).Rows.Count, Field<FpSpread>(order, "listSpread").ActiveSheet.RowCount - 1);

            var freight = Field<TextBox>(order, "txtFreight");
            freight.Text = "99";
            Raise(freight, "OnLeave", EventArgs.Empty);
            var seen = Dialogs.Answer(() => Field<Button>(order, "btnOK").PerformClick());
            Assert.Contains(seen, s => s.Contains("Your modification has been saved."));
            Assert.Equal(99m, FpNorthWind.Orders.GetOrderByID(10250)["Freight"]);
            // The list row shows the new freight without reopening, and the shipper is saved
            // unchanged.
            Assert.Equal(99m, grid.ActiveSheet.Cells[row, grid.ActiveSheet.Columns["Freight"].Index].Value);
            Assert.Equal(saved["Shipper"], FpNorthWind.Orders.GetOrderByID(10250)["Shipper"]);

            ClickCell(grid, row);
            // The confirmation is answered by pressing OK; Press returns true, so Dialogs does not
            // also close it.
            Dialogs.Answer(() => Field<ToolStripButton>(list, "tsbtnDel").PerformClick(), f => Dialogs.Press(f, "OK"));
            Assert.Equal(29, grid.ActiveSheet.RowCount);
            Assert.Equal("29 items were listed.", Field<ToolStripLabel>(list, "toolStripLabel2").Text);
            Assert.Null(FpNorthWind.Orders.GetOrderByID(10250));
            Assert.Equal(0, FpNorthWind.OrderDetails.FindOrderDetailsExc(10250).Rows.Count);

            list.Close();
            // Reopening from the menu reads the orders again from the database, so the deletion
            // must have been stored and not just removed from the sheet.
            MenuItem("&Orders").PerformClick();
            var reopened = Field<FpSpread>(main.MdiChildren.OfType<DataTemplate>().Single(), "listSpread").ActiveSheet;
            Assert.Equal(29, reopened.RowCount);
            Assert.Equal(-1, RowOf(reopened, "OrderID", 10250));
        }

        [Fact]
        public void InvoiceShowsTheOrderLinesAndTotalsAndSavesThemAsPdfAndExcel()
        {
            var list = main.MdiChildren.OfType<DataTemplate>().Single();
            var grid = Field<FpSpread>(list, "listSpread");
            ClickCell(grid, RowOf(grid.ActiveSheet, "OrderID", 10250));
            Field<ToolStripButton>(list, "tsbtnEdit").PerformClick();
            var order = main.MdiChildren.OfType<Orders>().Single();
            var lines = FpNorthWind.OrderDetails.FindOrderDetailsExc(10250).Rows.Cast<DataRow>().ToList();
            // Discount is stored as a double and is cast through double to decimal; each line adds
            // UnitPrice × Quantity × (1 − Discount).
            decimal subtotal = lines.Sum(l => (decimal)l["UnitPrice"] * (int)l["Quantity"] * (1 - (decimal)(double)l["Discount"]));
            decimal freight = (decimal)FpNorthWind.Orders.GetOrderByID(10250)["Freight"];
            string pdf = Path.Combine(folder, "invoice.pdf"), xls = Path.Combine(folder, "invoice.xls");
            SheetView invoice = null;

            Dialogs.Answer(() => Field<Button>(order, "btnPrint").PerformClick(), f =>
            {
                if (f is Invoice)
                {
                    invoice = Field<FpSpread>(f, "fpSpread1").ActiveSheet;
                    // The exports are queued with BeginInvoke so they run inside the invoice's own
                    // modal loop, after this handler returns; returning true keeps Dialogs from
                    // closing the invoice.
                    f.BeginInvoke(new Action(() =>
                    {
                        Field<Button>(f, "btnPrintPdf").PerformClick();
                        Field<Button>(f, "btnExportExcel").PerformClick();
                        f.Close();
                    }));
                    return true;
                }
                // The PDF export runs first, so the first save dialog gets the PDF path and, once
                // that file exists, the second gets the XLS path.
                return Dialogs.ChooseFile(f, File.Exists(pdf) ? xls : pdf, "Save");
            });

            int n = lines.Count;
            for (int i = 0; i < n; i++)
            {
                // Order lines start at row 15; with 3 lines, the subtotal is in row 25 and the
                // total (subtotal plus freight) in row 27, both in column 7.
                Assert.Equal(lines[i]["ProductID"], invoice.Cells[15 + i, 0].Value);
                Assert.Equal((int)lines[i]["Quantity"], Convert.ToInt32(invoice.Cells[15 + i, 4].Value));
            }
            Assert.Equal("Subtotal:", invoice.Cells[22 + n, 6].Text);
            Assert.Equal((double)subtotal, Convert.ToDouble(invoice.Cells[22 + n, 7].Value), 6);
            Assert.Equal((double)(subtotal + freight), Convert.ToDouble(invoice.Cells[24 + n, 7].Value), 6);
            // H3, in A1 notation, holds today's date.
            Assert.Equal(DateTime.Today, invoice.Cells["H3"].Value);

            // ISO-8859-1 maps every byte to one character, so any PDF bytes decode and the
            // formatted totals can be searched for.
            var text = Encoding.GetEncoding("ISO-8859-1").GetString(File.ReadAllBytes(pdf));
            Assert.StartsWith("%PDF", text);
            Assert.Contains(invoice.Cells[22 + n, 7].Text, text);
            Assert.Contains(invoice.Cells[24 + n, 7].Text, text);
            // Values returns each cell formatted as Excel shows it, so it can be compared with the
            // sheet's texts.
            var excel = Values(xls);
            Assert.Contains(invoice.Cells[22 + n, 7].Text, excel);
            Assert.Contains(invoice.Cells[24 + n, 7].Text, excel);
            Assert.Contains("INVOICE", excel);
        }

        [Fact]
        public void InvoiceDrawsTheAddressOnceOverTheEmptyCellsBesideIt()
        {
            var list = main.MdiChildren.OfType<DataTemplate>().Single();
            var grid = Field<FpSpread>(list, "listSpread");
            ClickCell(grid, RowOf(grid.ActiveSheet, "OrderID", 10250));
            Field<ToolStripButton>(list, "tsbtnEdit").PerformClick();
            Bitmap narrow = null, wide = null;
            Point address = Point.Empty;
            // The handler returns false, so Dialogs closes the invoice after both snapshots are
            // taken.
            Dialogs.Answer(() => Field<Button>(main.MdiChildren.OfType<Orders>().Single(), "btnPrint").PerformClick(), f =>
            {
                var spread = Field<FpSpread>(f, "fpSpread1");
                // Taken before the column is widened, so both snapshots are compared around the
                // same point.
                address = CellCenter(spread, 2, 0);
                narrow = Snapshot(spread);
                spread.ActiveSheet.Columns[0].Width += 40;
                wide = Snapshot(spread);
                return false;
            });

            // Drawn once across the empty cells, the two-line address looks the same however wide its own cell is.
            for (int y = address.Y - 15; y < address.Y + 15; y++)
                for (int x = 0; x < 340; x++)
                    Assert.Equal(narrow.GetPixel(x, y).ToArgb(), wide.GetPixel(x, y).ToArgb());
        }

        [Fact]
        public void CategoryShowsItsDescriptionAndOneBlockPerProduct()
        {
            // Menu texts include their "&" access-key marker, as MenuItem matches them exactly.
            MenuItem("&Categories").PerformClick();
            var form = main.MdiChildren.OfType<Categories>().Single();
            var sheet = Field<FpSpread>(form, "fpSpread1").ActiveSheet;
            Assert.Equal("Soft drinks, coffees, teas, beers and ales", sheet.Cells[1, 1].Value);
            // Row 1 holds the category's description in column 1 and its picture in column 5.
            Assert.IsAssignableFrom<System.Drawing.Image>(sheet.Cells[1, 5].Value);

            Field<ComboBox>(form, "cboCategories").SelectedItem = "Seafood";

            Assert.Equal("Seaweed and fish", sheet.Cells[1, 1].Value);
            var products = FpNorthWind.Products.GetProductsByCategory("Seafood");
            Assert.Equal(3, products.Rows.Count);
            for (int i = 0; i < 3; i++)
            {
                // Each product block is 6 rows high: for product i the name is at row 7 + 6i,
                // column 2, and the unit price at row 9 + 6i, column 6 (for i = 2, rows 19 and
                // 21).
                Assert.Equal(products.Rows[i]["ProductName"], sheet.Cells[7 + 6 * i, 2].Value);
                Assert.Equal(products.Rows[i]["UnitPrice"], sheet.Cells[9 + 6 * i, 6].Value);
            }
            // Row 23 stays visible and row 24 is hidden, so the sheet ends after the third block.
            Assert.True(sheet.Rows[23].Visible);
            Assert.False(sheet.Rows[24].Visible);
        }

        [Fact]
        public void SalesReportGivesAmountsPerSalespersonAddingToTheCountryTotalAndSavesThem()
        {
            MenuItem("Sales &Report by Country").DropDownItems.Cast<ToolStripItem>().Single(i => i.Text == "USA").PerformClick();
            var report = main.MdiChildren.OfType<ReportByCountry>().Single();
            Assert.Equal("Employee Sales by Country", report.Text);
            var sheet = Field<FpSpread>(report, "fpSpread1").ActiveSheet;
            var rows = Enumerable.Range(0, sheet.RowCount).ToList();
            // Salesperson subtotal rows carry "Total for …" in column 1, while the country total
            // carries it in column 0.
            var subtotals = rows.Where(r => (sheet.Cells[r, 1].Value as string ?? "").StartsWith("Total for ")).ToList();
            int total = rows.Single(r => (string)sheet.Cells[r, 0].Value == "Total for USA");
            decimal countryTotal = (decimal)FpNorthWind.Report.GetCountryTotals()["USA"];
            Assert.True(subtotals.Count > 1);
            Assert.Equal(countryTotal, subtotals.Sum(r => Convert.ToDecimal(sheet.Cells[r, 3].Value)));
            Assert.Equal(countryTotal, Convert.ToDecimal(sheet.Cells[total, 3].Value));
            // The shares in column 5 of the subtotal rows add up to 1, checked to 9 decimal
            // places.
            Assert.Equal(1.0, subtotals.Sum(r => (double)sheet.Cells[r, 5].Value), 9);

            string pdf = Path.Combine(folder, "report.pdf"), xls = Path.Combine(folder, "report.xls");
            string offered = null;
            // The file name the dialog offers is read before the path is replaced, to check the
            // default name.
            Dialogs.Answer(() => Field<Button>(report, "btnPrintPdf").PerformClick(), f => { offered = Dialogs.FileNameBox(f).Text; return Dialogs.ChooseFile(f, pdf, "Save"); });
            Dialogs.Answer(() => Field<Button>(report, "btnExportExcel").PerformClick(), f => Dialogs.ChooseFile(f, xls, "Save"));
            Assert.Equal("report.pdf", offered);
            var text = Encoding.GetEncoding("ISO-8859-1").GetString(File.ReadAllBytes(pdf));
            Assert.Contains("Total for USA", text);
            Assert.Contains(sheet.Cells[total, 3].Text, text);
            var excel = Values(xls);
            Assert.Contains("Total for USA", excel);
            Assert.Contains(sheet.Cells[total, 3].Text, excel);
            Assert.Contains(sheet.Cells[subtotals[0], 5].Text, excel);
        }

        [Fact]
        public void SalesReportRoundsAHalfCentUpAsTheOrderFormDoes()
        {
            MenuItem("Sales &Report by Country").DropDownItems.Cast<ToolStripItem>().Single(i => i.Text == "USA").PerformClick();
            var sheet = Field<FpSpread>(main.MdiChildren.OfType<ReportByCountry>().Single(), "fpSpread1").ActiveSheet;
            var rows = Enumerable.Range(0, sheet.RowCount).ToList();
            // Order 10276 is found by its value in column 2; the texts show the amount and the
            // country total as rounded for display.
            Assert.Equal("$1598.43", sheet.Cells[rows.Single(r => 10276.Equals(sheet.Cells[r, 2].Value)), 3].Text);
            Assert.Equal("$10795.95", sheet.Cells[rows.Single(r => (string)sheet.Cells[r, 0].Value == "Total for USA"), 3].Text);
        }

        [Fact]
        public void CustomizeCurrentViewHidesTheColumnsMovedToTheHiddenList()
        {
            var list = main.MdiChildren.OfType<DataTemplate>().Single();
            var sheet = Field<FpSpread>(list, "listSpread").ActiveSheet;
            Dialogs.Answer(() => Field<ToolStripMenuItem>(list, "customizeCurrentViewToolStripMenuItem").PerformClick(), f =>
            {
                Field<ListBox>(f, "visibleList").SelectedItem = "ShipCity";
                // && stops at the first button that is missing; the handler's result then decides
                // whether Dialogs closes the window itself.
                return Dialogs.Press(f, "< Hide") && Dialogs.Press(f, "OK");
            });
            Assert.False(sheet.Columns["ShipCity"].Visible);
            Assert.True(sheet.Columns["ShipCountry"].Visible);
        }

        [Fact]
        public void GroupByBoxShowsTheGroupBarAndAHeaderDroppedOnItGroupsTheRows()
        {
            var list = main.MdiChildren.OfType<DataTemplate>().Single();
            var grid = Field<FpSpread>(list, "listSpread");
            int city = grid.ActiveSheet.Columns["ShipCity"].Index;
            // The colour of the group bar, sampled at y = 2 above the header.
            int bar = Color.FromArgb(227, 239, 255).ToArgb();
            ClickHeader(grid, city);
            Field<ToolStripMenuItem>(list, "groupByBoxToolStripMenuItem").PerformClick();
            var header = CellCenter(grid, 0, city);
            // 20 pixels up from the first data row's center lands on the column header.
            header.Y -= 20;
            Assert.Equal(bar, Snapshot(grid).GetPixel(header.X, 2).ToArgb());

            // A press on the header and a release 100 pixels to the left, in the bar, drag the
            // column into the group bar.
            Raise(grid, "OnMouseDown", new MouseEventArgs(MouseButtons.Left, 1, header.X, header.Y, 0));
            Raise(grid, "OnMouseUp", new MouseEventArgs(MouseButtons.Left, 1, header.X - 100, 5, 0));
            var grouped = Assert.IsType<GroupDataModel>(grid.ActiveSheet.Models.Data);
            Assert.True(grouped.IsGroupHeader(0));
            // The first row becomes a group header that shows the city and its row count.
            Assert.Equal("Berlin (1 item)", grid.ActiveSheet.Cells[0, city].Text);

            Field<ToolStripMenuItem>(list, "groupByBoxToolStripMenuItem").PerformClick();
            // Turning the box off removes the bar, so the same pixel no longer has its colour.
            Assert.NotEqual(bar, Snapshot(grid).GetPixel(header.X, 2).ToArgb());
        }

        [Fact]
        public void PrintOrdersPrintsTheListWithPreviewAndPrintDialog()
        {
            var grid = Field<FpSpread>(main.MdiChildren.OfType<DataTemplate>().Single(), "listSpread");
            int messages = 0;
            // The count shows how many times the grid raised PrintMessageBox during the print.
            grid.PrintMessageBox += (s, e) => messages++;
            Field<ToolStripButton>(main.MdiChildren.OfType<DataTemplate>().Single(), "tsbtnPrint").PerformClick();
            Assert.Equal(2, messages);
            Assert.True(grid.ActiveSheet.PrintInfo.Preview && grid.ActiveSheet.PrintInfo.ShowPrintDialog);
        }

        /// <summary>
        /// These Xlib calls only run where an X server is reachable, as under Mono on Linux.
        /// </summary>
        [System.Runtime.InteropServices.DllImport("libX11")] static extern IntPtr XOpenDisplay(IntPtr name);
        [System.Runtime.InteropServices.DllImport("libX11")] static extern int XSetInputFocus(IntPtr display, IntPtr window, int revertTo, IntPtr time);
        [System.Runtime.InteropServices.DllImport("libX11")] static extern int XCloseDisplay(IntPtr display);

        /// <summary>Gives the window the X input focus, as a window manager does for the window the user works in.</summary>
        static void GiveFocus(Form form)
        {
            var display = XOpenDisplay(IntPtr.Zero);
            // In Xlib, 2 is RevertToParent and a zero time is CurrentTime.
            XSetInputFocus(display, form.Handle, 2, IntPtr.Zero);
            XCloseDisplay(display);
            // Lets the focus change reach the form before the test goes on.
            Pump(100);
        }

        /// <summary>
        /// Runs DoEvents at least once and then every 10 ms until the given time has passed.
        /// </summary>
        static void Pump(int ms)
        {
            var end = DateTime.Now.AddMilliseconds(ms);
            do { Application.DoEvents(); Thread.Sleep(10); } while (DateTime.Now < end);
        }

        ToolStripMenuItem MenuItem(string text)
        {
            // Single throws if no top-level item has exactly this text, "&" markers included, or
            // if several do.
            return main.MainMenuStrip.Items.OfType<ToolStripMenuItem>().Single(i => i.Text == text);
        }

        /// <summary>
        /// Compares cells with object.Equals, so a boxed int such as 10250 only matches an int
        /// cell; the result is -1 when no row matches.
        /// </summary>
        static int RowOf(SheetView sheet, string tag, object value)
        {
            int column = sheet.Columns[tag].Index;
            for (int r = 0; r < sheet.RowCount; r++)
                if (Equals(sheet.Cells[r, column].Value, value)) return r;
            return -1;
        }

        /// <summary>A left click on a data cell of the orders list (column 1), as the grid reports it.</summary>
        static void ClickCell(FpSpread grid, int row)
        {
            // Raise looks up OnCellClick by the exact argument type, so the CellClickEventArgs
            // built here has to match that signature.
            Raise(grid, "OnCellClick", new CellClickEventArgs(grid.GetRootWorkbook(), row, 1, 0, 0, MouseButtons.Left, false, false));
        }

        static void ClickHeader(FpSpread grid, int column)
        {
            // Same raise, but with the right button and the header flag set, so the grid treats it
            // as a click on the column header.
            Raise(grid, "OnCellClick", new CellClickEventArgs(grid.GetRootWorkbook(), 0, column, 0, 0, MouseButtons.Right, true, false));
        }

        /// <summary>Opens the product cell's drop-down in the given row and clicks the product's row in the list.</summary>
        static void PickProduct(FpSpread grid, int row, string product)
        {
            // The product cell, column 0, has to be active before editing can start on it.
            grid.ActiveSheet.SetActiveCell(row, 0);
            Assert.True(grid.StartCellEditing());
            var editor = (GeneralEditor)grid.EditingControl;
            // The editor's only button opens the product list, which appears as its SubEditor
            // grid.
            editor.Controls.OfType<Button>().Single().PerformClick();
            var list = (FpSpread)editor.SubEditor;
            // Single throws if the product name is missing from column 1 or appears more than
            // once.
            int at = Enumerable.Range(0, list.ActiveSheet.RowCount).Single(r => list.ActiveSheet.Cells[r, 1].Text == product);
            Raise(list, "OnCellClick", new CellClickEventArgs(list.GetRootWorkbook(), at, 1, 0, 0, MouseButtons.Left, false, false));
            // Clicking a product ends editing, so the editing control is gone afterwards.
            Assert.Null(grid.EditingControl);
        }

        /// <summary>Every cell of an Excel file as its number format shows it.</summary>
        static List<string> Values(string xls)
        {
            var values = new List<string>();
            using (var stream = File.OpenRead(xls))
            {
                // HSSFWorkbook reads the binary .xls format.
                var book = new HSSFWorkbook(stream);
                // Iterating a sheet yields only the rows that exist in the file, and each row only
                // its defined cells.
                for (int s = 0; s < book.NumberOfSheets; s++)
                    foreach (NPOI.SS.UserModel.IRow row in book.GetSheetAt(s))
                        foreach (var cell in row.Cells)
                            values.Add(new NPOI.SS.UserModel.DataFormatter().FormatCellValue(cell));
            }
            return values;
        }
    }
}
