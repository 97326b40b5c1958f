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
        readonly string connection;
        readonly MainWindow main;

        public OrderEntryTests()
        {
            string bin = Path.GetDirectoryName(typeof(OrderEntryTests).Assembly.Location);
            string dir = Path.Combine(Path.GetTempPath(), "fpWine-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            File.Copy(Path.Combine(bin, "fpWine.sql"), Path.Combine(dir, "fpWine.sql"));
            connection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Path.Combine(dir, "fpWine.mdb");
            typeof(MainWindow).Assembly.GetType("Config").GetField("ConnectionString").SetValue(null, connection);
            // The invoice opens its layout beside the running program, as the build lays it beside OrderEntry.exe.
            string beside = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "ssinvoice.xml");
            if (!File.Exists(beside)) File.Copy(Path.Combine(bin, "ssinvoice.xml"), beside);
            main = new MainWindow();
            main.Show();
        }

        public void Dispose()
        {
            main.Dispose();
        }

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

        Form Child { get { return (Form)main.panel3.Controls[0]; } }

        FpSpread Spread(string name) { return Grid.Find<FpSpread>(Child, name); }

        void Click(string button) { Grid.Find<Button>(Child, button).PerformClick(); }

        DataTable Query(string sql) { return new Customers(connection).fpRunQuery(sql); }

        /// <summary>Opens a search from the menu, fills the criteria cells and presses Find; returns the result grid.</summary>
        FpSpread Search(string menu, params object[] criteria)
        {
            Menu(menu);
            var search = Spread("ssSearch");
            for (int i = 0; i < criteria.Length; i += 3)
                Grid.Type(search, (int)criteria[i], (int)criteria[i + 1], (string)criteria[i + 2]);
            Click("btnFind");
            return Spread("ssCust");
        }

        static List<string> Column(FpSpread spread, int column)
        {
            var sheet = spread.Sheets[0];
            return Enumerable.Range(0, sheet.RowCount).Select(r => Convert.ToString(sheet.GetValue(r, column))).ToList();
        }

        [Fact]
        public void FindCustomerByCompanyPrefixAndByCountry()
        {
            var found = Search("mnuEditCust", 0, 1, "a");
            Assert.Equal(new[] { "Alfreds Futterkiste", "Ana Trujillo Emparedados", "Around the Horn" }, Column(found, 2));
            Assert.True(found.Visible);

            found = Search("mnuEnterOrder", 1, 3, "ger");
            Assert.Equal(new[] { "Alfreds Futterkiste" }, Column(found, 2));
            Assert.False(found.Sheets[0].Columns[0].Visible);   // order entry hides the ID, which still holds its value
            Assert.Equal(1, found.Sheets[0].GetValue(0, 0));

            var seen = Dialogs.Answer(() => Search("mnuEditCust", 0, 1, "Zz"));
            Assert.Contains("The searched item was not found", Assert.Single(seen));
        }

        /// <summary>Picks a customer in Enter Order and enters two lines, Ground shipping, 8.5% tax, a salesperson and Cash.</summary>
        void EnterOrder()
        {
            var found = Search("mnuEnterOrder", 0, 1, "Around");
            Grid.DoubleClick(found, 0, 2);
            Assert.Equal("Enter Order", Child.Text);
            var products = Spread("ssProducts");
            Grid.Pick(products, 0, 1, "1");
            Grid.Type(products, 0, 0, "3");
            Grid.Type(products, 0, 3, "10");
            Grid.Pick(products, 1, 1, "2");
            Grid.Type(products, 1, 0, "1");
            var payment = Spread("ssPayment");
            Grid.Pick(payment, 0, 1, "Ground");
            Grid.Type(Spread("ssTotal"), 1, 1, "8.5");
            Grid.Pick(payment, 1, 1, "Janet Leverling");
            Grid.Pick(payment, 2, 1, "Cash");
        }

        [Fact]
        public void EnterOrderSavesItAndOpensItsInvoice()
        {
            EnterOrder();
            var products = Spread("ssProducts").Sheets[0];
            Assert.Equal("Cabernet Sauvignon 2001", products.GetValue(0, 2));
            Assert.Equal(32.40, (double)products.GetValue(0, 5), 6);
            var totals = Spread("ssTotal").Sheets[0];
            Assert.Equal(41.90, (double)totals.GetValue(0, 2), 6);   // subtotal
            Assert.Equal(16.00, Convert.ToDouble(totals.GetValue(2, 2)), 6);   // Ground, 4 cases: 10 + 3 x 2
            Assert.Equal(61.46, (double)totals.GetValue(3, 2), 6);   // ROUND(41.90 + 3.5615 + 16, 2)

            SheetView invoice = null;
            var seen = Dialogs.Answer(() => Click("btnSavePrint"), f =>
            {
                if (!(f is invoice)) return false;
                invoice = Grid.Find<FpSpread>(f, "ssInvoice").Sheets[0];
                f.Close();
                return true;
            });

            var order = Query("Select * from Orders where OrderID = (Select MAX(OrderID) from Orders)").Rows[0];
            int id = (int)order["OrderID"];
            Assert.Equal(4, id);
            Assert.Equal(3, order["CustomerID"]);
            Assert.Equal("Around the Horn", order["BillCompany"]);
            Assert.Equal("Ground", order["ShipMethod"]);
            Assert.Equal("Janet Leverling", order["SalesPerson"]);
            Assert.Equal("Cash", order["PaymentMethod"]);
            Assert.Equal(DateTime.Today, order["OrderDate"]);
            Assert.Equal(41.90m, order["OrderSubTotal"]);
            Assert.Equal(3.5615m, order["OrderTax"]);
            Assert.Equal(16m, order["Freight"]);
            Assert.Equal(61.46m, order["OrderTotal"]);
            Assert.Equal(61.46m, order["AmtPaid"]);
            Assert.Equal(0m, order["BalanceDue"]);
            var lines = new Orders(connection).GetOrder(id);
            Assert.Equal(2, lines.Rows.Count);
            Assert.Equal(32.40m, lines.Rows[0]["LineTotal"]);
            Assert.Equal(3, lines.Rows[0]["Quantity"]);
            Assert.Equal(9.50m, lines.Rows[1]["LineTotal"]);

            Assert.StartsWith("invoice: Print Invoice #4", Assert.Single(seen));
            Assert.Empty(main.panel3.Controls);
            Assert.Equal(4, invoice.GetValue(0, 6));
            Assert.Equal("Around the Horn", invoice.GetValue(11, 0));
            Assert.Equal(41.90m, invoice.GetValue(50, 6));
            Assert.Equal(3.5615m, invoice.GetValue(51, 6));
            Assert.Equal(61.46m, invoice.GetValue(53, 6));
            Assert.Equal(0m, invoice.GetValue(55, 6));
            Assert.Equal("Janet Leverling", invoice.GetValue(53, 1));
            Assert.Equal("Cabernet Sauvignon 2001", invoice.GetValue(21, 2));
            Assert.Equal(32.40m, invoice.GetValue(21, 6));
        }
    }
}
