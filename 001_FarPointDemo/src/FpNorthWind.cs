/*
 * Data layer of the order-entry demo: orders, their lines, customers, employees, products, categories
 * and the sales figures of the country report, read from and written to a SQLite file that is made
 * from the Northwind-shaped script Data/Northwind.sql the first time it is opened. Every member is
 * static. Orders carry the shipper's name (Shipper) and the customer's ID (Customer); writes take the
 * shipper's ID (ShipVia). An order's amount is the sum of UnitPrice * Quantity * (1 - Discount) over
 * its lines, rounded to cents.
 */
using System;
using System.Collections;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.IO;
using Mono.Data.Sqlite;

namespace FpNorthWind
{
    /// <summary>
    /// The database file and the script it is made from; the file is made when it does not exist.
    /// </summary>
    public static class Database
    {
        private static readonly string folder = Path.GetDirectoryName(typeof(Database).Assembly.Location);

        /// <summary>The SQLite file that reads and writes go to (beside the program by default).</summary>
        public static string FilePath = Path.Combine(folder, "Northwind.db");

        /// <summary>The plain SQL script holding the schema and the data.</summary>
        public static string ScriptPath = Path.Combine(Path.Combine(folder, "Data"), "Northwind.sql");

        /// <summary>A shipped date at or before this (DateTimePicker's minimum) means "not shipped" and is stored as NULL.</summary>
        private static readonly DateTime notShipped = new DateTime(1753, 1, 1);

        internal static SqliteConnection Open()
        {
            if (!File.Exists(FilePath))
            {
                string temp = FilePath + ".new";
                File.Delete(temp);
                using (SqliteConnection create = new SqliteConnection("Data Source=" + temp + ";Version=3"))
                {
                    create.Open();
                    using (SqliteTransaction tx = create.BeginTransaction())
                    using (SqliteCommand cmd = create.CreateCommand())
                    {
                        cmd.CommandText = File.ReadAllText(ScriptPath);
                        cmd.ExecuteNonQuery();
                        tx.Commit();
                    }
                }
                File.Move(temp, FilePath);
            }
            SqliteConnection cn = new SqliteConnection("Data Source=" + FilePath + ";Version=3");
            cn.Open();
            return cn;
        }

        /// <summary>A command whose parameters @p0, @p1, ... take the values in order.</summary>
        private static SqliteCommand Command(SqliteConnection cn, string sql, object[] values)
        {
            SqliteCommand cmd = cn.CreateCommand();
            cmd.CommandText = sql;
            for (int i = 0; i < values.Length; i++)
                cmd.Parameters.Add(new SqliteParameter("@p" + i, ToDb(values[i])));
            return cmd;
        }

        private static object ToDb(object value)
        {
            if (value == null || value == DBNull.Value) return DBNull.Value;
            if (value is DateTime)
            {
                DateTime d = (DateTime)value;
                return d <= notShipped ? (object)DBNull.Value : d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
            }
            if (value is decimal) return Convert.ToDouble(value);
            if (value is bool) return (bool)value ? 1 : 0;
            return value;
        }

        private static object FromDb(object value, Type type)
        {
            if (value == null || value == DBNull.Value) return DBNull.Value;
            if (type.IsInstanceOfType(value)) return value;
            if (type == typeof(DateTime) && value is string)
                return DateTime.Parse((string)value, CultureInfo.InvariantCulture);
            if (type == typeof(decimal) && value is double)
                return Math.Round(Convert.ToDecimal((double)value), 2, MidpointRounding.AwayFromZero);
            return Convert.ChangeType(value, type, CultureInfo.InvariantCulture);
        }

        /// <summary>An empty table with the given columns: name, type, name, type, ...</summary>
        internal static DataTable Table(params object[] columns)
        {
            DataTable table = new DataTable();
            for (int i = 0; i < columns.Length; i += 2)
                table.Columns.Add((string)columns[i], (Type)columns[i + 1]);
            return table;
        }

        /// <summary>Adds the query's rows to the table, column by column in order, as the table's types.</summary>
        internal static DataTable Fill(DataTable table, string sql, params object[] values)
        {
            using (SqliteConnection cn = Open())
            using (SqliteCommand cmd = Command(cn, sql, values))
            using (SqliteDataReader reader = cmd.ExecuteReader())
            {
                while (reader.Read())
                {
                    DataRow row = table.NewRow();
                    for (int i = 0; i < table.Columns.Count; i++)
                        row[i] = FromDb(table.Columns[i].DataType == typeof(double) && !reader.IsDBNull(i) ? reader.GetDouble(i) : reader.GetValue(i), table.Columns[i].DataType);
                    table.Rows.Add(row);
                }
            }
            table.AcceptChanges();
            return table;
        }

        internal static int Execute(string sql, params object[] values)
        {
            using (SqliteConnection cn = Open())
            using (SqliteCommand cmd = Command(cn, sql, values))
                return cmd.ExecuteNonQuery();
        }

        internal static object Scalar(string sql, params object[] values)
        {
            using (SqliteConnection cn = Open())
            using (SqliteCommand cmd = Command(cn, sql, values))
                return cmd.ExecuteScalar();
        }

        /// <summary>Runs an INSERT and returns the row id it made.</summary>
        internal static int Insert(string sql, params object[] values)
        {
            using (SqliteConnection cn = Open())
            {
                using (SqliteCommand cmd = Command(cn, sql, values))
                    cmd.ExecuteNonQuery();
                using (SqliteCommand id = Command(cn, "SELECT last_insert_rowid()", new object[0]))
                    return Convert.ToInt32(id.ExecuteScalar());
            }
        }

        /// <summary>The image after the 78-byte header of a stored picture.</summary>
        internal static Image Picture(byte[] data)
        {
            using (MemoryStream ms = new MemoryStream(data, 78, data.Length - 78))
            using (Image image = Image.FromStream(ms))
                return new Bitmap(image);
        }
    }

    public class Orders
    {
        /// <summary>The order columns every order query returns, in this order (see Schema).</summary>
        private const string SelectSql = "SELECT o.OrderID, o.CustomerID, o.EmployeeID, s.CompanyName, o.OrderDate, o.RequiredDate, o.ShippedDate, " +
            "o.Freight, o.ShipName, o.ShipAddress, o.ShipCity, o.ShipRegion, o.ShipPostalCode, o.ShipCountry " +
            "FROM Orders o LEFT JOIN Shippers s ON s.ShipperID = o.ShipVia";

        private const string Columns = "CustomerID = @p0, EmployeeID = @p1, OrderDate = @p2, RequiredDate = @p3, ShippedDate = @p4, ShipVia = @p5, " +
            "Freight = @p6, ShipName = @p7, ShipAddress = @p8, ShipCity = @p9, ShipRegion = @p10, ShipPostalCode = @p11, ShipCountry = @p12";

        private static DataTable Schema()
        {
            return Database.Table("OrderID", typeof(int), "Customer", typeof(string), "EmployeeID", typeof(int), "Shipper", typeof(string),
                "OrderDate", typeof(DateTime), "RequiredDate", typeof(DateTime), "ShippedDate", typeof(DateTime), "Freight", typeof(decimal),
                "ShipName", typeof(string), "ShipAddress", typeof(string), "ShipCity", typeof(string), "ShipRegion", typeof(string),
                "ShipPostalCode", typeof(string), "ShipCountry", typeof(string));
        }

        public static DataTable SelectAll()
        {
            return Database.Fill(Schema(), SelectSql + " ORDER BY o.OrderID");
        }

        /// <summary>Orders whose ID, customer, ship name, address, city, region, postal code or country contains the text; all orders for an empty text.</summary>
        public static DataTable Select(string text)
        {
            if (string.IsNullOrEmpty(text)) return SelectAll();
            return Database.Fill(Schema(), SelectSql + " WHERE CAST(o.OrderID AS TEXT) LIKE @p0 OR o.CustomerID LIKE @p0 OR o.ShipName LIKE @p0 " +
                "OR o.ShipAddress LIKE @p0 OR o.ShipCity LIKE @p0 OR o.ShipRegion LIKE @p0 OR o.ShipPostalCode LIKE @p0 OR o.ShipCountry LIKE @p0 " +
                "ORDER BY o.OrderID", "%" + text + "%");
        }

        public static DataRow GetOrderByID(int orderID)
        {
            DataTable table = Database.Fill(Schema(), SelectSql + " WHERE o.OrderID = @p0", orderID);
            return table.Rows.Count > 0 ? table.Rows[0] : null;
        }

        public static DataRow GetLastRow()
        {
            DataTable table = Database.Fill(Schema(), SelectSql + " ORDER BY o.OrderID DESC LIMIT 1");
            return table.Rows.Count > 0 ? table.Rows[0] : null;
        }

        public static int GetNextOrderID()
        {
            return Convert.ToInt32(Database.Scalar("SELECT IFNULL((SELECT seq FROM sqlite_sequence WHERE name = 'Orders'), (SELECT IFNULL(MAX(OrderID), 0) FROM Orders)) + 1"));
        }

        /// <summary>Values: CustomerID, EmployeeID, OrderDate, RequiredDate, ShippedDate, ShipVia, Freight, ShipName, ShipAddress, ShipCity, ShipRegion, ShipPostalCode, ShipCountry. Returns the new OrderID.</summary>
        public static int Insert(object[] values)
        {
            return Database.Insert("INSERT INTO Orders (CustomerID, EmployeeID, OrderDate, RequiredDate, ShippedDate, ShipVia, Freight, ShipName, " +
                "ShipAddress, ShipCity, ShipRegion, ShipPostalCode, ShipCountry) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)", values);
        }

        /// <summary>Overwrites the order with values in the order Insert takes.</summary>
        public static int Update(int orderID, object[] values)
        {
            object[] all = new object[values.Length + 1];
            values.CopyTo(all, 0);
            all[values.Length] = orderID;
            return Database.Execute("UPDATE Orders SET " + Columns + " WHERE OrderID = @p13", all);
        }

        public static int Delete(int orderID)
        {
            return Database.Execute("DELETE FROM Orders WHERE OrderID = @p0", orderID);
        }
    }

    public class OrderDetails
    {
        /// <summary>The order's lines; for an order without lines (e.g. -1) an empty table with the same columns.</summary>
        public static DataTable FindOrderDetailsExc(int orderID)
        {
            return Database.Fill(Database.Table("OrderID", typeof(int), "ProductID", typeof(int), "UnitPrice", typeof(decimal),
                "Quantity", typeof(int), "Discount", typeof(double)),
                "SELECT OrderID, ProductID, UnitPrice, Quantity, Discount FROM [Order Details] WHERE OrderID = @p0 ORDER BY rowid", orderID);
        }

        /// <summary>Values: OrderID, ProductID, UnitPrice, Quantity, Discount. A line without a product is nothing to store; false when the line cannot be stored.</summary>
        public static bool Insert(object[] values)
        {
            if (values[1] == null || values[1] == DBNull.Value) return true;
            try
            {
                Database.Execute("INSERT INTO [Order Details] (OrderID, ProductID, UnitPrice, Quantity, Discount) VALUES (@p0, @p1, @p2, @p3, IFNULL(@p4, 0))", values);
                return true;
            }
            catch (SqliteException)
            {
                return false;
            }
        }

        public static int Delete(int orderID)
        {
            return Database.Execute("DELETE FROM [Order Details] WHERE OrderID = @p0", orderID);
        }
    }

    public class Customers
    {
        public static DataTable GetCustomers()
        {
            return Database.Fill(Database.Table("CustomerID", typeof(string), "CompanyName", typeof(string), "ContactName", typeof(string),
                "Address", typeof(string), "City", typeof(string), "Region", typeof(string), "PostalCode", typeof(string),
                "Country", typeof(string), "Phone", typeof(string)),
                "SELECT CustomerID, CompanyName, ContactName, Address, City, Region, PostalCode, Country, Phone FROM Customers ORDER BY CompanyName");
        }
    }

    public class Employees
    {
        public static DataTable GetEmployees()
        {
            return Database.Fill(Database.Table("EmployeeID", typeof(int), "LastName", typeof(string), "FirstName", typeof(string), "Title", typeof(string)),
                "SELECT EmployeeID, LastName, FirstName, Title FROM Employees ORDER BY EmployeeID");
        }
    }

    public class Products
    {
        /// <summary>The order form's product list, sorted by category: ProductID, ProductName, UnitPrice, QuantityPerUnit, CategoryName and the category's Picture bytes.</summary>
        public static DataTable GetProducts()
        {
            return Database.Fill(Database.Table("ProductID", typeof(int), "ProductName", typeof(string), "UnitPrice", typeof(decimal),
                "QuantityPerUnit", typeof(string), "CategoryName", typeof(string), "Picture", typeof(byte[])),
                "SELECT p.ProductID, p.ProductName, p.UnitPrice, p.QuantityPerUnit, c.CategoryName, c.Picture " +
                "FROM Products p JOIN Categories c ON c.CategoryID = p.CategoryID ORDER BY c.CategoryName, p.ProductName");
        }

        /// <summary>The category's products, at most 14 (the blocks of the category sheet).</summary>
        public static DataTable GetProductsByCategory(string category)
        {
            return Database.Fill(Database.Table("ProductID", typeof(int), "ProductName", typeof(string), "Discontinued", typeof(bool),
                "QuantityPerUnit", typeof(string), "UnitPrice", typeof(decimal)),
                "SELECT p.ProductID, p.ProductName, p.Discontinued, p.QuantityPerUnit, p.UnitPrice FROM Products p " +
                "JOIN Categories c ON c.CategoryID = p.CategoryID WHERE c.CategoryName = @p0 ORDER BY p.ProductName LIMIT 14", category);
        }
    }

    public class Categories
    {
        /// <summary>CategoryID, CategoryName, Description and Picture (an Image) of the named category; empty when there is none.</summary>
        public static Hashtable GetCategoryByName(string category)
        {
            Hashtable hash = new Hashtable();
            DataTable table = Database.Fill(Database.Table("CategoryID", typeof(int), "CategoryName", typeof(string), "Description", typeof(string),
                "Picture", typeof(byte[])), "SELECT CategoryID, CategoryName, Description, Picture FROM Categories WHERE CategoryName = @p0", category);
            if (table.Rows.Count == 0) return hash;
            foreach (DataColumn column in table.Columns)
                hash[column.ColumnName] = table.Rows[0][column];
            hash["Picture"] = Database.Picture((byte[])table.Rows[0]["Picture"]);
            return hash;
        }
    }

    public class Report
    {
        public static string[] GetAllCategories()
        {
            return Strings("SELECT CategoryName FROM Categories ORDER BY CategoryID");
        }

        public static string[] GetAllCountries()
        {
            return Strings("SELECT DISTINCT ShipCountry FROM Orders WHERE ShipCountry IS NOT NULL ORDER BY ShipCountry");
        }

        /// <summary>Per employee ID: { total sales, "First Last" }.</summary>
        public static Hashtable GetSalesTriple()
        {
            Hashtable totals = new Hashtable();
            foreach (DataRow order in OrderTotals("").Rows)
                totals[order["EmployeeID"]] = (totals.ContainsKey(order["EmployeeID"]) ? (decimal)totals[order["EmployeeID"]] : 0m) + (decimal)order["Total"];
            Hashtable sales = new Hashtable();
            foreach (DataRow employee in Employees.GetEmployees().Rows)
                sales[employee["EmployeeID"]] = new object[] { totals.ContainsKey(employee["EmployeeID"]) ? totals[employee["EmployeeID"]] : 0m, employee["FirstName"] + " " + employee["LastName"] };
            return sales;
        }

        /// <summary>Ship country to the total of its orders.</summary>
        public static Hashtable GetCountryTotals()
        {
            Hashtable totals = new Hashtable();
            foreach (DataRow order in OrderTotals("").Rows)
            {
                string country = order["ShipCountry"].ToString();
                totals[country] = (totals.ContainsKey(country) ? (decimal)totals[country] : 0m) + (decimal)order["Total"];
            }
            return totals;
        }

        /// <summary>One row per order of the employee shipped to the country: OrderID, EmployeeID, ShipCountry, Total.</summary>
        public static DataTable GetSalesByCountry(string country, int employeeID)
        {
            return OrderTotals("WHERE o.ShipCountry = @p0 AND o.EmployeeID = @p1", country, employeeID);
        }

        private static DataTable OrderTotals(string where, params object[] values)
        {
            return Database.Fill(Database.Table("OrderID", typeof(int), "EmployeeID", typeof(int), "ShipCountry", typeof(string), "Total", typeof(decimal)),
                "SELECT o.OrderID, o.EmployeeID, o.ShipCountry, SUM(d.UnitPrice * d.Quantity * (1 - d.Discount)) FROM Orders o " +
                "JOIN [Order Details] d ON d.OrderID = o.OrderID " + where + " GROUP BY o.OrderID ORDER BY o.OrderID", values);
        }

        private static string[] Strings(string sql)
        {
            DataTable table = Database.Fill(Database.Table("Value", typeof(string)), sql);
            string[] values = new string[table.Rows.Count];
            for (int i = 0; i < values.Length; i++)
                values[i] = (string)table.Rows[i][0];
            return values;
        }
    }
}

namespace FarPoint.Demo.FpNorthWind
{
    // The forms inside namespace FarPoint.Demo write FpNorthWind.X, which names this namespace; these
    // give the same data layer under it.
    public class Orders : global::FpNorthWind.Orders { }
    public class OrderDetails : global::FpNorthWind.OrderDetails { }
    public class Products : global::FpNorthWind.Products { }
    public class Categories : global::FpNorthWind.Categories { }
    public class Report : global::FpNorthWind.Report { }
}
