/*
 * Drives the order entry program end to end through its own main window, as a user would. Menus
 * open child forms inside the window's panel3, and grids are filled cell by cell through Grid.
 * Buttons are pressed while Dialogs.Answer collects the text of each dialog that appears. Each
 * test gets its own temporary folder holding a copy of fpWine.sql, and Config.ConnectionString
 * names fpWine.mdb there before the window is built. After the UI steps, Query and the Orders and
 * Customers classes read the database directly to check what was stored, and Dispose closes the
 * window and deletes the folder.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using OrderEntry;
using valmeNia;
using Xunit;
using MainWindow = OrderEntry.fpOrderEntry.fpOrderEntry;

namespace Samples.Tests
{
    /// <summary>
    /// Part 009: the order entry program driven through its main window, on a fresh database made from fpWine.sql for
    /// each test (Config's connection string is pointed at it).
    /// </summary>
    public class OrderEntryTests : IDisposable
    {
        /// <summary>
        /// connection is the OLE DB string for this test's database file; folder is the temporary
        /// directory that holds it and is removed in Dispose.
        /// </summary>
        readonly string connection, folder;
        readonly MainWindow main;

        public OrderEntryTests()
        {
            // The script is expected beside the test assembly; File.Copy throws if it is not
            // there, and the test then fails in its constructor.
            string bin = Path.GetDirectoryName(typeof(OrderEntryTests).Assembly.Location);
            // The GUID in "N" format is 32 hex digits with no hyphens, so each test instance gets
            // a folder name of its own.
            folder = Path.Combine(Path.GetTempPath(), "fpWine-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(folder);
            File.Copy(Path.Combine(bin, "fpWine.sql"), Path.Combine(folder, "fpWine.sql"));
            connection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Path.Combine(folder, "fpWine.mdb");
            // Config is looked up by name in the program's assembly, and its static
            // ConnectionString field is set with a null target. This must happen before the window
            // is constructed, so anything the window reads from Config on creation already names
            // this test's database. If no type named Config exists, GetType returns null and the
            // next call throws a NullReferenceException.
            typeof(MainWindow).Assembly.GetType("Config").GetField("ConnectionString").SetValue(null, connection);
            main = new MainWindow();
            // Show puts the window on screen so that menu clicks, focus and child forms behave as
            // they do in normal use.
            main.Show();
        }

        public void Dispose()
        {
            // The window is disposed before the folder is deleted. Directory.Delete with true
            // removes the copied script, the database and any other file a test wrote there, such
            // as the Excel archive.
            main.Dispose();
            Directory.Delete(folder, true);
        }

        /// <summary>
        /// Looks for an item by Name among the top-level menu items, then in each one's direct
        /// drop-down, and clicks the first match. Deeper submenus are not searched, and an unknown
        /// name throws ArgumentException. Each top-level item must be a ToolStripMenuItem, or the
        /// foreach cast throws.
        /// </summary>
        void Menu(string name)
        {
            foreach (ToolStripMenuItem top in main.MainMenuStrip.Items)
            {
                if (top.Name == name) { top.PerformClick(); return; }
                foreach (ToolStripItem item in top.DropDownItems)
                    if (item.Name == name) { item.PerformClick(); return; }
            }
            throw new ArgumentException("No menu item " + name);
        }

        /// <summary>
        /// The open child form is taken as the first control in panel3; when the panel is empty, as
        /// after a save or a cancel, reading this throws.
        /// </summary>
        Form Child { get { return (Form)main.panel3.Controls[0]; } }

        /// <summary>
        /// Grids and buttons are looked up by name inside the current child form only, so they must
        /// be read after the menu click or double-click that opens it.
        /// </summary>
        FpSpread Spread(string name) { return Grid.Find<FpSpread>(Child, name); }

        void Click(string button) { Grid.Find<Button>(Child, button).PerformClick(); }

        /// <summary>
        /// A new Customers object over this test's connection runs any SQL: both the checks of
        /// stored rows and the setup statements that add employees or triggers.
        /// </summary>
        DataTable Query(string sql) { return new Customers(connection).fpRunQuery(sql); }

        /// <summary>Opens a search from the menu, fills the criteria cells and presses Find; returns the result grid.</summary>
        FpSpread Search(string menu, params object[] criteria)
        {
            Menu(menu);
            var search = Spread("ssSearch");
            // criteria is read in triples of row, column and text: Search("mnuEditCust", 0, 1,
            // "a") types "a" into row 0, column 1 of ssSearch. A length that is not a multiple of
            // three makes the indexing throw.
            for (int i = 0; i < criteria.Length; i += 3)
                Grid.Type(search, (int)criteria[i], (int)criteria[i + 1], (string)criteria[i + 2]);
            Click("btnFind");
            // The result grid is read from the same child form after Find, so its rows reflect the
            // criteria just typed.
            return Spread("ssCust");
        }

        /// <summary>
        /// Reads the given column of the first sheet for every row. Convert.ToString turns a null
        /// cell into an empty string, so blank cells compare as "".
        /// </summary>
        static List<string> Column(FpSpread spread, int column)
        {
            var sheet = spread.Sheets[0];
            return Enumerable.Range(0, sheet.RowCount).Select(r => Convert.ToString(sheet.GetValue(r, column))).ToList();
        }

        [Fact]
        public void FindCustomerByCompanyPrefixAndByCountry()
        {
            // The company criterion "a" returns the three companies starting with "A", so the
            // match is on the start of the name regardless of case; column 2 of the results holds
            // the company.
            var found = Search("mnuEditCust", 0, 1, "a");
            Assert.Equal(new[] { "Alfreds Futterkiste", "Ana Trujillo Emparedados", "Around the Horn" }, Column(found, 2));
            Assert.True(found.Visible);

            // Through the Enter Order menu, row 1, column 3 of the criteria takes a country; "ger"
            // leaves the single German customer.
            found = Search("mnuEnterOrder", 1, 3, "ger");
            Assert.Equal(new[] { "Alfreds Futterkiste" }, Column(found, 2));
            Assert.False(found.Sheets[0].Columns[0].Visible);   // order entry hides the ID, which still holds its value
            Assert.Equal(1, found.Sheets[0].GetValue(0, 0));

            // No company starts with "Zz", so the search shows exactly one message box instead of
            // results.
            var seen = Dialogs.Answer(() => Search("mnuEditCust", 0, 1, "Zz"));
            Assert.Contains("The searched item was not found", Assert.Single(seen));
        }

        /// <summary>Picks a customer in Enter Order and enters two lines, Ground shipping, 8.5% tax, a salesperson and the payment.</summary>
        void EnterOrder(string paidBy = "Cash", string salesPerson = "Janet Leverling")
        {
            // "Around" finds Around the Horn, customer 3, and double-clicking its company cell
            // opens the Enter Order form for that customer.
            var found = Search("mnuEnterOrder", 0, 1, "Around");
            Grid.DoubleClick(found, 0, 2);
            Assert.Equal("Enter Order", Child.Text);
            var products = Spread("ssProducts");
            // In ssProducts, column 1 picks the product number, column 0 takes the number of cases
            // and column 3 a discount percent. Product 1 at 12.00 a case, 3 cases less 10%, gives
            // 3 × 12.00 × 0.9 = 32.40; one case of product 2 gives 9.50, for a subtotal of 41.90.
            Grid.Pick(products, 0, 1, "1");
            Grid.Type(products, 0, 0, "3");
            Grid.Type(products, 0, 3, "10");
            Grid.Pick(products, 1, 1, "2");
            Grid.Type(products, 1, 0, "1");
            // In ssPayment, row 0 is the ship method, row 1 the salesperson and row 2 the payment
            // method. Row 1, column 1 of ssTotal takes the tax rate in percent.
            var payment = Spread("ssPayment");
            Grid.Pick(payment, 0, 1, "Ground");
            Grid.Type(Spread("ssTotal"), 1, 1, "8.5");
            Grid.Pick(payment, 1, 1, salesPerson);
            Grid.Pick(payment, 2, 1, paidBy);
        }

        [Fact]
        public void EnterOrderSavesItAndOpensItsInvoice()
        {
            // The new salesperson's last name holds an apostrophe, doubled here for SQL, so the
            // test checks that such a name passes through the pick list, the save and the invoice
            // unchanged.
            Query("Insert Into Employees (EmployeeID, FirstName, LastName) VALUES (4, 'Dennis', 'O''Neil')");
            EnterOrder(salesPerson: "Dennis O'Neil");
            // The ship method combo offers exactly these three methods, in this order.
            Assert.Equal(new[] { "Ground", "2-Day", "Overnight" }, ((FarPoint.Win.Spread.CellType.ComboBoxCellType)Spread("ssPayment").Sheets[0].Cells[0, 1].CellType).Items);
            var products = Spread("ssProducts").Sheets[0];
            Assert.Equal("Cabernet Sauvignon 2001", products.GetValue(0, 2));
            Assert.Equal(32.40, (double)products.GetValue(0, 5), 6);
            var totals = Spread("ssTotal").Sheets[0];
            Assert.Equal(41.90, (double)totals.GetValue(0, 2), 6);   // subtotal
            Assert.Equal(16.00, Convert.ToDouble(totals.GetValue(2, 2)), 6);   // Ground, 4 cases: 10 + 3 x 2
            Assert.Equal(61.46, (double)totals.GetValue(3, 2), 6);   // ROUND(41.90 + 3.5615 + 16, 2)

            SheetView invoice = null;
            // The handler picks out the invoice form, keeps its first sheet for the checks below
            // and closes it, returning true to mark that form as handled.
            var seen = Dialogs.Answer(() => Click("btnSavePrint"), f =>
            {
                if (!(f is invoice)) return false;
                invoice = Grid.Find<FpSpread>(f, "ssInvoice").Sheets[0];
                f.Close();
                return true;
            });

            // The seeded database holds three orders, so the newest row is the one just saved and
            // gets OrderID 4.
            var order = Query("Select * from Orders where OrderID = (Select MAX(OrderID) from Orders)").Rows[0];
            int id = (int)order["OrderID"];
            Assert.Equal(4, id);
            Assert.Equal(3, order["CustomerID"]);
            Assert.Equal("Around the Horn", order["BillCompany"]);
            Assert.Equal("Ground", order["ShipMethod"]);
            Assert.Equal("Dennis O'Neil", order["SalesPerson"]);
            Assert.Equal("Cash", order["PaymentMethod"]);
            Assert.Equal(DateTime.Today, order["OrderDate"]);
            // Money columns come back as decimal and compare exactly with decimal literals; the
            // tax keeps four places: 41.90 × 8.5% = 3.5615.
            Assert.Equal(41.90m, order["OrderSubTotal"]);
            Assert.Equal(3.5615m, order["OrderTax"]);
            Assert.Equal(16m, order["Freight"]);
            Assert.Equal(61.46m, order["OrderTotal"]);
            // A cash payment pays the whole total, leaving a zero balance.
            Assert.Equal(61.46m, order["AmtPaid"]);
            Assert.Equal(0m, order["BalanceDue"]);
            // The first saved line is the discounted 3-case line and the second the 9.50 line, as
            // the rows read back show.
            var lines = new Orders(connection).GetOrder(id);
            Assert.Equal(2, lines.Rows.Count);
            Assert.Equal(32.40m, lines.Rows[0]["LineTotal"]);
            Assert.Equal(3, lines.Rows[0]["Quantity"]);
            Assert.Equal(9.50m, lines.Rows[1]["LineTotal"]);

            // Save & Print shows a single dialog, the invoice for order 4, and leaves panel3
            // empty.
            Assert.StartsWith("invoice: Print Invoice #4", Assert.Single(seen));
            Assert.Empty(main.panel3.Controls);
            // On the invoice sheet, row 0 and row 1 of column 6 hold the order number and date,
            // and row 11, column 0 holds the billed company. Row 21 holds the first product line,
            // rows 50, 51, 53 and 55 of column 6 hold subtotal, tax, total and balance, and row
            // 53, column 1 holds the salesperson.
            Assert.Equal(4, invoice.GetValue(0, 6));
            Assert.Equal("Around the Horn", invoice.GetValue(11, 0));
            Assert.Equal(41.90m, invoice.GetValue(50, 6));
            Assert.Equal(3.5615m, invoice.GetValue(51, 6));
            Assert.Equal(61.46m, invoice.GetValue(53, 6));
            Assert.Equal(0m, invoice.GetValue(55, 6));
            Assert.Equal("Dennis O'Neil", invoice.GetValue(53, 1));
            Assert.Equal(DateTime.Today.ToShortDateString(), invoice.GetValue(1, 6));
            Assert.Equal("Cabernet Sauvignon 2001", invoice.GetValue(21, 2));
            Assert.Equal(32.40m, invoice.GetValue(21, 6));
        }
        [Fact]
        public void AnOrderSavedJustBeforeAnotherUsersKeepsItsLinesAndInvoice()
        {
            // another user's order is added right after ours
            Query("CREATE TRIGGER OtherUser AFTER INSERT ON Orders WHEN NEW.CustomerID = 3 BEGIN INSERT INTO Orders (CustomerID, BillCompany, OrderDate) VALUES (6, 'Great Lakes Food Market', NEW.OrderDate); END");
            // The trigger fires only for customer 3 and inserts an order for customer 6, so it
            // fires once per save. Our order becomes 4 and the other 5, and the checks show that
            // the lines and the invoice use 4, not the newest order.
            EnterOrder();
            // Only the invoice form is closed and claimed; any other form is left to
            // Dialogs.Answer.
            var seen = Dialogs.Answer(() => Click("btnSavePrint"), f => { if (f is invoice) f.Close(); return f is invoice; });

            Assert.StartsWith("invoice: Print Invoice #4", Assert.Single(seen));
            Assert.Equal(2, Query("Select * from OrderDetails where OrderNum = 4").Rows.Count);
            Assert.Empty(Query("Select * from OrderDetails where OrderNum = 5").Rows);
        }

        [Fact]
        public void EnterOrderPaidByCardOrCheckStoresThePaymentDetails()
        {
            // Paying by Visa turns rows 3 to 5 of ssPayment into the card fields with these
            // labels.
            EnterOrder("Visa");
            var payment = Spread("ssPayment");
            Assert.Equal(new object[] { "Card Number:", "Exp. Date:", "Cardholder Name:" }, new[] { 3, 4, 5 }.Select(r => payment.Sheets[0].GetValue(r, 0)).ToArray());
            Grid.Type(payment, 3, 1, "411111111111111");
            Grid.Type(payment, 4, 1, "122009");                    // the editor takes the mask ##/####
            Grid.Type(payment, 5, 1, "Thomas Hardy");
            Dialogs.Answer(() => Click("btnSavePrint"));

            var order = Query("Select * from Orders where OrderID = 4").Rows[0];
            // The expiry typed as six digits is stored with the mask's slash as 12/2009, and a
            // card payment also pays the full 61.46.
            Assert.Equal(new object[] { "Visa", "411111111111111", "12/2009", "Thomas Hardy", 61.46m, 0m },
                new[] { "PaymentMethod", "PaymentNumber", "CardExpDate", "CardholderName", "AmtPaid", "BalanceDue" }.Select(c => order[c]).ToArray());

            // EnterOrder searches again, so a new Enter Order form opens for the same customer;
            // with Check chosen, row 3 takes the check number.
            EnterOrder("Check");
            Grid.Type(Spread("ssPayment"), 3, 1, "1234");
            Grid.Type(Spread("ssProducts"), 0, 0, "9");             // later quantity and rate changes keep the check number
            Grid.Type(Spread("ssTotal"), 1, 1, "15");
            Dialogs.Answer(() => Click("btnSavePrint"));

            // This is the second order saved, so its ID is 5. Nine cases of product 1 at 12.00
            // less 10% is 97.20, plus 9.50 gives 106.70. The 15% tax is 16.005, and Ground for 10
            // cases is 10 + 9 × 2 = 28.
            order = Query("Select * from Orders where OrderID = 5").Rows[0];
            Assert.Equal(new object[] { "Check", "1234", 150.71m, 0m },   // ROUND(106.70 + 16.005 + 28, 2): the half cent rounds up
                new[] { "PaymentMethod", "PaymentNumber", "AmtPaid", "BalanceDue" }.Select(c => order[c]).ToArray());
        }

        /// <summary>Sends each character to the control that has the keyboard focus, as the keyboard does: Enter as a key, any other as a character.</summary>
        void Keyboard(string keys)
        {
            // Focus is looked up again for every character, because an Enter can move it to
            // another cell or editor. Message.Create carries the character code as wParam, and
            // Control's protected WndProc is invoked through reflection so the control handles the
            // message as if typed. First throws when no control of the main window has focus.
            foreach (char k in keys)
            {
                var focused = Dialogs.AllControls(main).First(c => c.Focused);
                var message = Message.Create(focused.Handle, k == '\r' ? 0x100 : 0x102, (IntPtr)k, IntPtr.Zero);   // WM_KEYDOWN, WM_CHAR
                typeof(Control).GetMethod("WndProc", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).Invoke(focused, new object[] { message });
            }
        }

        [Fact]
        public void ACardOrderTypedFromTheKeyboardStoresEachDetail()
        {
            EnterOrder("Visa");
            // Clicking the card number cell gives it focus. The digits, the Enters between fields
            // and the last Enter then reach the number, expiry and name cells in turn.
            Grid.Click(Spread("ssPayment"), 3, 1);
            Keyboard("4111111111111111\r122028\rThomas Hardy\r");   // a Visa number has sixteen digits
            Dialogs.Answer(() => Click("btnSavePrint"));

            var order = Query("Select * from Orders where OrderID = 4").Rows[0];
            Assert.Equal(new object[] { "4111111111111111", "12/2028", "Thomas Hardy" },
                new[] { "PaymentNumber", "CardExpDate", "CardholderName" }.Select(c => order[c]).ToArray());
        }

        [Fact]
        public void SaveListsTheMissingPaymentDetails()
        {
            // A Visa order with no card details gives one message listing both missing details.
            EnterOrder("Visa");
            var seen = Dialogs.Answer(() => Click("btnSavePrint"));
            Assert.Contains("You did not enter the Card Expiration Date", Assert.Single(seen));
            Assert.Contains("You did not enter the Cardholder name", seen[0]);

            // Switching to Check asks for a payment number instead; the order table still holds
            // only its three seeded orders.
            Grid.Pick(Spread("ssPayment"), 2, 1, "Check");
            seen = Dialogs.Answer(() => Click("btnSavePrint"));
            Assert.Contains("You did not enter a Payment Number", Assert.Single(seen));
            Assert.Equal(3, Query("Select * from Orders").Rows.Count);
        }

        [Fact]
        public void LinesChangedAfterPayingLeaveNoBalance()
        {
            EnterOrder();
            Grid.Type(Spread("ssProducts"), 0, 3, "0");             // 45.50 + 3.8675 + 16
            var totals = Spread("ssTotal").Sheets[0];
            // Rows 3, 4 and 5 of column 2 are the total, the amount paid and the balance. With the
            // discount removed, the paid amount follows the new total of 65.3675, shown as 65.37,
            // leaving no balance. Values are rounded to six places so the doubles compare.
            Assert.Equal(new[] { 65.37, 65.37, 0 }, new[] { 3, 4, 5 }.Select(r => Math.Round(Convert.ToDouble(totals.GetValue(r, 2)), 6)).ToArray());
        }

        [Fact]
        public void CancelAnOrderBeingEnteredStoresNothing()
        {
            EnterOrder();
            // Answering Yes to the confirmation closes the form; the counts are the seeded three
            // orders and five detail rows.
            var seen = Dialogs.Answer(() => Click("btnCancel"), f => Dialogs.Press(f, "Yes"));

            Assert.Contains("Are you sure you want to cancel?", Assert.Single(seen));
            Assert.Empty(main.panel3.Controls);
            Assert.Equal(3, Query("Select * from Orders").Rows.Count);
            Assert.Equal(5, Query("Select * from OrderDetails").Rows.Count);
        }

        [Fact]
        public void FindAndViewAnOrderShowsWhatIsStored()
        {
            FpSpread found = null;
            // Row 3, column 1 of the order search takes an order date; the search shows no dialog
            // and finds order 3 alone.
            Assert.Empty(Dialogs.Answer(() => found = Search("mnuFindOrder", 3, 1, "01/13/2006")));
            Assert.Equal(new[] { "3" }, Column(found, 0));
            Grid.DoubleClick(found, 0, 0);

            Assert.Equal("Order #3", Child.Text);
            Assert.Equal("Around the Horn", Spread("ssBillTo").Sheets[0].GetValue(0, 0));
            var payment = Spread("ssPayment").Sheets[0];
            // A found order opens read-only, and as a Visa order its payment grid keeps six rows,
            // including the card fields.
            Assert.Equal(OperationMode.ReadOnly, payment.OperationMode);
            Assert.Equal("Visa", payment.GetValue(2, 1));
            Assert.Equal(6, payment.RowCount);
            Assert.Equal(new object[] { "Card Number:", "411111111111111", "Exp. Date:", "12/2008", "Cardholder Name:", "Thomas Hardy" },
                new[] { payment.GetValue(3, 0), payment.GetValue(3, 1), payment.GetValue(4, 0), payment.GetValue(4, 1), payment.GetValue(5, 0), payment.GetValue(5, 1) });
            var totals = Spread("ssTotal").Sheets[0];
            // Order 3's totals: a subtotal of 74.50, 5% tax of 3.725 and freight of 84, giving a
            // total of 162.225 stored as 162.23 and fully paid.
            Assert.Equal(new object[] { 74.50m, 3.725m, 84m, 162.23m, 162.23m, 0m }, Enumerable.Range(0, 6).Select(r => totals.GetValue(r, 2)).ToArray());
            var products = Spread("ssProducts").Sheets[0];
            Assert.Equal("Pinot Noir 2000", products.GetValue(0, 2));
            Assert.Equal(6, products.GetValue(1, 0));
            Assert.Equal(52.50m, products.GetValue(1, 5));

            var printed = new List<string>();
            var seen = Dialogs.Answer(() => Click("btnSavePrint"), f =>   // "Print Order", then the invoice's own buttons
            {
                var sheet = Grid.Find<FpSpread>(f, "ssInvoice").Sheets[0];
                // After each button, the sheet's PrintInfo is read. Print Preview must leave
                // Preview on with no print dialog, and Print the reverse; a missing button records
                // "no" and its name, which fails the comparison. The handler returns false after
                // pressing both.
                foreach (var b in new[] { "Print Preview", "Print" })
                    printed.Add(Dialogs.Press(f, b) ? sheet.PrintInfo.Preview + " " + sheet.PrintInfo.ShowPrintDialog : "no " + b);
                return false;
            });
            Assert.StartsWith("invoice: Print Invoice #3", Assert.Single(seen));
            Assert.Equal(new[] { "True False", "False True" }, printed);
            // Viewing and printing an order adds no order row.
            Assert.Equal(3, Query("Select * from Orders").Rows.Count);
        }

        [Fact]
        public void TheInvoiceOfACardOrderShowsTheWholeCardNumberAndPhone()
        {
            Grid.DoubleClick(Search("mnuFindOrder", 3, 1, "01/13/2006"), 0, 0);
            FpSpread invoice = null;
            // The first form shown by Save & Print is taken as the invoice, kept and closed.
            Dialogs.Answer(() => Click("btnSavePrint"), f => { invoice = Grid.Find<FpSpread>(f, "ssInvoice"); f.Close(); return true; });
            var sheet = invoice.Sheets[0];
            foreach (var cell in new[] { new[] { 7, 3 }, new[] { 18, 3 }, new[] { 55, 1 } })   // card number, phone, card number
            {
                // The available width is that of the cell's own column or, when the cell lies in a
                // span, the sum of the span[3] columns it covers. The measured text plus 4 px must
                // lie between 40 and that width, so the text is neither near-empty nor clipped.
                var span = sheet.Models.Span.Find(cell[0], cell[1]);
                int width = Enumerable.Range(cell[1], span == null ? 1 : span[3]).Sum(c => (int)sheet.Columns[c].Width);
                Assert.InRange(TextRenderer.MeasureText(sheet.Cells[cell[0], cell[1]].Text, invoice.Font).Width + 4, 40, width);
            }
        }

        [Fact]
        public void EditAnOrderAndSaveItStoresTheChanges()
        {
            var found = Search("mnuEditOrder", 0, 1, "Alfreds");
            Grid.DoubleClick(found, 0, 0);
            Assert.Equal("Edit Order #1", Child.Text);
            Grid.Type(Spread("ssProducts"), 0, 0, "5");            // Merlot 2 -> 5 cases
            Assert.Equal(20.0, Spread("ssTotal").Sheets[0].GetValue(2, 2));   // the freight follows: Ground, 6 cases
            Grid.Pick(Spread("ssPayment"), 0, 1, "2-Day");          // 6 cases: 15 + 5 x 5
            Grid.Pick(Spread("ssPayment"), 2, 1, "Check");          // the payment number is left empty
            var seen = Dialogs.Answer(() => Click("btnSavePrint"));

            Assert.StartsWith("invoice: Print Invoice #1", Assert.Single(seen));
            var order = Query("Select * from Orders where OrderID = 1").Rows[0];
            Assert.Equal("2-Day", order["ShipMethod"]);
            // Merlot at 15.00 a case gives 5 × 15.00 = 75, and 75 + 9.50 = 84.50. The 8.5% tax is
            // 7.1825, and the total 84.50 + 7.1825 + 40 = 131.6825 is stored as 131.68.
            Assert.Equal(84.50m, order["OrderSubTotal"]);
            Assert.Equal(7.1825m, order["OrderTax"]);                // the rate stays 8.5%
            Assert.Equal(40m, order["Freight"]);
            Assert.Equal(131.68m, order["OrderTotal"]);
            Assert.Equal(131.68m, order["AmtPaid"]);                // a check pays the total
            Assert.Equal(0m, order["BalanceDue"]);
            Assert.Equal("Check", order["PaymentMethod"]);
            Assert.Equal("", order["PaymentNumber"]);
            // Sorting by ProductID descending puts the Merlot line first.
            var lines = Query("Select * from OrderDetails where OrderNum = 1 order by ProductID desc");
            Assert.Equal(2, lines.Rows.Count);
            Assert.Equal(5, lines.Rows[0]["Quantity"]);
            Assert.Equal(75m, lines.Rows[0]["LineTotal"]);
            Assert.Equal(9.50m, lines.Rows[1]["LineTotal"]);
        }

        [Fact]
        public void EditADiscountedOrderShowsItsStoredFigures()
        {
            // Creates order 4 for Around the Horn. Two cases of product 1 less 5% is 22.80, and
            // one case of product 3 is 15.00, for a subtotal of 37.80. The 7.5% tax is 2.835, and
            // Overnight for 3 cases costs 48.
            Grid.DoubleClick(Search("mnuEnterOrder", 0, 1, "Around"), 0, 2);
            var products = Spread("ssProducts");
            Grid.Pick(products, 0, 1, "1");
            Grid.Type(products, 0, 0, "2");
            Grid.Type(products, 0, 3, "5");
            Grid.Pick(products, 1, 1, "3");
            Grid.Type(products, 1, 0, "1");
            Grid.Pick(Spread("ssPayment"), 0, 1, "Overnight");
            Grid.Type(Spread("ssTotal"), 1, 1, "7.5");
            Grid.Pick(Spread("ssPayment"), 1, 1, "Janet Leverling");
            Grid.Pick(Spread("ssPayment"), 2, 1, "Cash");
            Dialogs.Answer(() => Click("btnSavePrint"));

            // Row 2, column 3 of the edit search takes an order number; "4" finds the order just
            // saved.
            Grid.DoubleClick(Search("mnuEditOrder", 2, 3, "4"), 0, 0);
            Assert.Equal("Edit Order #4", Child.Text);
            var totals = Spread("ssTotal").Sheets[0];
            string currency = System.Globalization.NumberFormatInfo.CurrentInfo.CurrencySymbol;
            // The cell texts are compared without the culture's currency symbol. The stored tax of
            // 2.835 shows as 2.84, and the total of 88.635 as 88.64.
            Assert.Equal(new[] { "37.80", "2.84", "48.00", "88.64", "88.64", "0.00" }, Enumerable.Range(0, 6).Select(r => totals.Cells[r, 2].Text.Replace(currency, "")).ToArray());
        }

        [Fact]
        public void EditOrderDrawsAnItemNumberLeftOfItsComboButton()
        {
            Grid.DoubleClick(Search("mnuEditOrder", 0, 1, "Alfreds"), 0, 0);
            var products = Spread("ssProducts");
            // The scan runs from the cell's centre to 15 px short of its right edge, left of the
            // combo button. At least one pixel with brightness under 0.5 shows that the item
            // number is drawn there.
            var center = Grid.CellCenter(products, 0, 1);
            int right = center.X + (int)products.Sheets[0].Columns[1].Width / 2 - 15;   // the button takes the cell's right 14 px
            using (var shot = Grid.Snapshot(products))
                Assert.Contains(Enumerable.Range(center.X, right - center.X), x => shot.GetPixel(x, center.Y).GetBrightness() < 0.5);
        }

        [Fact]
        public void EditACustomerStoresTheChange()
        {
            // "Bottom" finds Bottom-Dollar Markets, customer 5; its contact sits in row 2, column
            // 1 of ssCust.
            var found = Search("mnuEditCust", 0, 1, "Bottom");
            Grid.DoubleClick(found, 0, 2);
            Assert.Equal("Edit Customer", Child.Text);
            var customer = Spread("ssCust");
            Assert.Equal("Elizabeth Lincoln", customer.Sheets[0].GetValue(2, 1));
            Grid.Type(customer, 2, 1, "Liz Lincoln");
            var seen = Dialogs.Answer(() => Click("btnSave"));

            Assert.Contains("The Customer has been updated.", Assert.Single(seen));
            var row = Query("Select * from Customers where ID = 5").Rows[0];
            Assert.Equal("Liz Lincoln", row["ContactName"]);
            Assert.Equal("Bottom-Dollar Markets", row["CompanyName"]);
            // Only the contact changes; the company name and the 2% discount stay as stored.
            Assert.Equal(0.02, (double)row["discount"], 6);
        }

        [Fact]
        public void ACustomerSaveThatTheDatabaseRefusesTellsWhy()
        {
            Grid.DoubleClick(Search("mnuEditCust", 0, 1, "Bottom"), 0, 2);
            Grid.Type(Spread("ssCust"), 2, 1, "Liz Lincoln");
            foreach (var file in new[] { "fpWine.mdb", "fpWine.sql" })   // the database has gone away
                File.Move(Path.Combine(folder, file), Path.Combine(folder, file + ".away"));
            var seen = Dialogs.Answer(() => Click("btnSave"));

            // The single message carries the database error text and not the empty-field message,
            // so a failed save is not reported as missing input.
            Assert.Contains("Could not find file", Assert.Single(seen));
            Assert.DoesNotContain("Please fill in values for all fields", seen[0]);
        }

        /// <summary>Opens Add Customer and types every field but those left out.</summary>
        FpSpread AddCustomer(params string[] leftOut)
        {
            Menu("mnuAddCust");
            Assert.Equal("Add Customer", Child.Text);
            var customer = Spread("ssCust");
            // Each field maps to a row, a column and a text in ssCust: company details go in
            // column 1 and the address in column 3. The discount is typed in percent and stored as
            // a fraction, so 5 becomes 0.05.
            var fields = new Dictionary<string, object[]>
            {
                { "Company", new object[] { 1, 1, "Chop-suey Chinese" } }, { "Contact", new object[] { 2, 1, "Yang Wang" } },
                { "Title", new object[] { 3, 1, "Owner" } }, { "Phone", new object[] { 4, 1, "0452-076545" } },
                { "Fax", new object[] { 5, 1, "0452-076546" } }, { "Email", new object[] { 6, 1, "yang@chopsuey.example" } },
                { "Discount", new object[] { 7, 1, "5" } }, { "Address", new object[] { 1, 3, "Hauptstr. 29" } },
                { "Address 2", new object[] { 2, 3, "Hof" } }, { "City", new object[] { 3, 3, "Bern" } },
                { "Region", new object[] { 4, 3, "BE" } }, { "Postal Code", new object[] { 5, 3, "3012" } },
                { "Country", new object[] { 6, 3, "Switzerland" } },
            };
            // Keys named in leftOut stay empty, so a caller can leave out one required field.
            foreach (var f in fields)
                if (!leftOut.Contains(f.Key)) Grid.Type(customer, (int)f.Value[0], (int)f.Value[1], (string)f.Value[2]);
            return customer;
        }

        [Fact]
        public void AddACustomerStoresIt()
        {
            AddCustomer();
            var seen = Dialogs.Answer(() => Click("btnSave"));

            Assert.Contains("The Customer has been saved.", Assert.Single(seen));
            // There are six seeded customers, so the new one gets ID 7.
            var row = Query("Select * from Customers where ID = (Select MAX(ID) from Customers)").Rows[0];
            Assert.Equal(7, row["ID"]);
            // Columns 2 to 13 of the row hold the company, contact, title, both address lines,
            // city, region, postal code, country, phone, fax and email, in table order.
            Assert.Equal(new object[] { "Chop-suey Chinese", "Yang Wang", "Owner", "Hauptstr. 29", "Hof", "Bern", "BE", "3012", "Switzerland", "0452-076545", "0452-076546", "yang@chopsuey.example" },
                Enumerable.Range(2, 12).Select(c => row[c]).ToArray());
            Assert.Equal(0.05, (double)row["discount"], 6);

            Grid.Type(Spread("ssCust"), 3, 1, "Manager");             // a second save updates the row it added
            seen = Dialogs.Answer(() => Click("btnSave"));
            Assert.Contains("The Customer has been updated.", Assert.Single(seen));
            // The update leaves the row count at seven.
            Assert.Equal(7, Query("Select * from Customers").Rows.Count);
            Assert.Equal("Manager", Query("Select * from Customers where ID = 7").Rows[0]["ContactTitle"]);
        }

        [Fact]
        public void ACustomerAddedJustBeforeAnotherUsersIsTheOneASecondSaveUpdates()
        {
            // another user's customer is added right after ours
            Query("CREATE TRIGGER OtherUser AFTER INSERT ON Customers WHEN NEW.CompanyName = 'Chop-suey Chinese' BEGIN INSERT INTO Customers (CompanyName, ContactName) VALUES ('Wellington Importadora', 'Paula Parente'); END");
            // The trigger adds customer 8 right after ours. The checks show that the second save
            // changes 7, the row this form inserted, and leaves 8 as the trigger wrote it.
            AddCustomer();
            Assert.Contains("The Customer has been saved.", Assert.Single(Dialogs.Answer(() => Click("btnSave"))));

            Grid.Type(Spread("ssCust"), 3, 1, "Manager");
            Assert.Contains("The Customer has been updated.", Assert.Single(Dialogs.Answer(() => Click("btnSave"))));
            Assert.Equal("Manager", Query("Select * from Customers where ID = 7").Rows[0]["ContactTitle"]);
            Assert.Equal("Wellington Importadora", Query("Select * from Customers where ID = 8").Rows[0]["CompanyName"]);
        }

        [Fact]
        public void AddACustomerWithAnEmptyRequiredFieldGivesTheMessageAndStoresNothing()
        {
            // A missing contact name gets its own message, while a missing city falls under the
            // general one. Neither save stores a row, leaving the six seeded customers.
            AddCustomer("Contact");
            var seen = Dialogs.Answer(() => Click("btnSave"));
            Assert.Contains("You must enter a Contact Name", Assert.Single(seen));

            AddCustomer("City");
            seen = Dialogs.Answer(() => Click("btnSave"));
            Assert.Contains("Please fill in values for all fields", Assert.Single(seen));
            Assert.Equal(6, Query("Select * from Customers").Rows.Count);
        }

        /// <summary>Opens Reports, picks a report, optionally types the dates and presses Run Report.</summary>
        FpSpread RunReport(string report, string begin = null, string end = null, Func<Form, bool> answer = null)
        {
            Menu("mnuReports");
            var grid = Spread("ssReport");
            // In ssReport, row 0, column 1 picks the report, rows 2 and 3 take the begin and end
            // dates, and a click on row 4, column 1 runs it. When no handler is given, the run
            // must show no dialog at all.
            Grid.Pick(grid, 0, 1, report);
            if (begin != null) Grid.Type(grid, 2, 1, begin);
            if (end != null) Grid.Type(grid, 3, 1, end);
            var seen = Dialogs.Answer(() => Grid.Click(grid, 4, 1), answer);
            if (answer == null) Assert.Empty(seen);
            return grid;
        }

        /// <summary>
        /// Collects one row's values across every column of the sheet, with null for empty cells.
        /// </summary>
        static object[] Row(SheetView sheet, int row) { return Enumerable.Range(0, sheet.ColumnCount).Select(c => sheet.GetValue(row, c)).ToArray(); }

        [Fact]
        public void ProductSalesReportHasARowPerProductAndASumRow()
        {
            var sheet = RunReport("Product Sales").Sheets[0];

            // There are five product rows and a sum row. The estimated total is price times cases:
            // 12.00 × 4 = 48.0 and 8.75 × 6 = 52.5.
            Assert.Equal(6, sheet.RowCount);
            Assert.Equal(new object[] { 1, "Cabernet Sauvignon 2001", "", 12.00m, 4, 48.0 }, Row(sheet, 0));
            Assert.Equal(new object[] { 5, "Riesling Spaetlese 2004", "", 8.75m, 6, 52.5 }, Row(sheet, 4));
            // The sum row adds up to 14 cases and 162.0 in estimated sales.
            Assert.Equal(14.0, sheet.GetValue(5, 4));
            Assert.Equal(162.0, sheet.GetValue(5, 5));
            Assert.Equal("Est. Total Sales", sheet.Columns[5].Label);
        }

        [Fact]
        public void DailySalesReportHasARowPerDayAndASumRow()
        {
            var sheet = RunReport("Daily Sales", "01/01/2006", "12/31/2030").Sheets[0];

            // The first day's decimals are turned into doubles so they compare with the double
            // literals.
            Assert.Equal(new object[] { new DateTime(2006, 1, 12), 82.70, 44.0, 3.3575, 130.06 },
                Row(sheet, 0).Select(v => v is decimal ? Convert.ToDouble(v) : v).ToArray());
            Assert.Equal(new object[] { new DateTime(2006, 1, 13), 74.50m, 84m, 3.725m, 162.23m }, Row(sheet, 1));
            // The grey sum row adds both days: 82.70 + 74.50 = 157.20 subtotal, 44 + 84 = 128
            // freight and 130.06 + 162.23 = 292.29 total.
            Assert.Equal(157.20, (double)sheet.GetValue(2, 1), 6);
            Assert.Equal(128.0, (double)sheet.GetValue(2, 2), 6);
            Assert.Equal(292.29, (double)sheet.GetValue(2, 4), 6);
            Assert.Equal(System.Drawing.Color.LightGray, sheet.Rows[2].BackColor);

            sheet = RunReport("Daily Sales", "01/13/2006").Sheets[0];   // no end date: up to now
            // One day row plus the sum row.
            Assert.Equal(2, sheet.RowCount);
            Assert.Equal(new DateTime(2006, 1, 13), sheet.GetValue(0, 0));
        }

        [Fact]
        public void DailySalesReportWithABeginDateThatIsNoDateUsesTheDefaultDates()
        {
            var sheet = RunReport("Daily Sales", "abc").Sheets[0];   // from 01/01/1980 up to now: both days
            Assert.Equal(new object[] { new DateTime(2006, 1, 12), new DateTime(2006, 1, 13) }, new[] { sheet.GetValue(0, 0), sheet.GetValue(1, 0) });
        }
        [Fact]
        public void ExcelArchiveOpensTheChosenWorkbook()
        {
            string file = Path.Combine(folder, "archive.xls");
            // NPOI writes a one-sheet .xls with text in its first cell into the test folder, so
            // Dispose removes it with the rest.
            var book = new NPOI.HSSF.UserModel.HSSFWorkbook();
            book.CreateSheet("Sales 2005").CreateRow(0).CreateCell(0).SetCellValue("Merlot 2002");
            using (var f = File.Create(file)) book.Write(f);

            // Running Excel Archive opens a file dialog, which the handler answers with the
            // workbook's path and Open; the report grid then shows the workbook's first cell.
            var grid = RunReport("Excel Archive", answer: f => Dialogs.ChooseFile(f, file, "Open"));

            Assert.True(grid.Visible);
            Assert.Equal("Merlot 2002", grid.Sheets[0].GetValue(0, 0));
        }
    }
}
