-- fpWine: the wine shop's database (customers, employees, wines and their vendors and categories, orders), as one
-- plain SQL script. The Jet stand-in makes the database file fpWine.mdb from it, beside it, on first use.
-- Whole numbers come back as Int32, CURRENCY as Decimal, DATETIME as DateTime, DOUBLE as Double.

CREATE TABLE Customers (
  ID INTEGER PRIMARY KEY,
  AccountCode TEXT,
  CompanyName TEXT, ContactName TEXT, ContactTitle TEXT, Address TEXT, Address2 TEXT,
  City TEXT, Region TEXT, PostalCode TEXT, Country TEXT, Phone TEXT,
  Fax TEXT, email TEXT,
  discount DOUBLE
);

CREATE TABLE Employees (
  EmployeeID INTEGER PRIMARY KEY,
  FirstName TEXT NOT NULL,
  LastName TEXT NOT NULL
);

CREATE TABLE MainCategory (MainCategoryID INTEGER PRIMARY KEY, MainCategoryDesc TEXT);

CREATE TABLE SubCategory (SubCategoryID INTEGER PRIMARY KEY, MainCategoryID INTEGER, SubCategoryDesc TEXT, Notes TEXT);

CREATE TABLE Vendors (
  VendorID INTEGER PRIMARY KEY,
  Company TEXT, Address TEXT, City TEXT, State TEXT, Country TEXT, Phone TEXT
);

CREATE TABLE Products (
  ProductID INTEGER PRIMARY KEY,
  SubCategoryID INTEGER, VendorID INTEGER,
  Product TEXT, Description TEXT, ImageLink TEXT, VintageYear INTEGER, QtyInStock INTEGER,
  Price CURRENCY
);

CREATE TABLE Orders (
  OrderID INTEGER PRIMARY KEY,
  CustomerID INTEGER,
  SalesPerson TEXT,
  OrderDate DATETIME,
  ShipMethod TEXT,
  Freight CURRENCY,
  ShipCompany TEXT, ShipName TEXT, ShipAddress TEXT, ShipAddress2 TEXT, ShipCity TEXT, ShipRegion TEXT, ShipPostalCode TEXT, ShipCountry TEXT, ShipPhone TEXT,
  BillCompany TEXT, BillName TEXT, BillAddress TEXT, BillAddress2 TEXT, BillCity TEXT, BillRegion TEXT, BillPostalCode TEXT, BillCountry TEXT, BillPhone TEXT,
  PaymentMethod TEXT, PaymentNumber TEXT, CardExpDate TEXT, CardholderName TEXT,
  OrderSubTotal CURRENCY, OrderTotal CURRENCY, AmtPaid CURRENCY, BalanceDue CURRENCY, OrderTax CURRENCY
);

CREATE TABLE OrderDetails (
  OrderDetailID INTEGER PRIMARY KEY,
  OrderNum INTEGER REFERENCES Orders (OrderID),
  ProductID INTEGER,
  Description TEXT,
  UnitPrice CURRENCY,
  LineTotal CURRENCY,
  Quantity INTEGER,
  Discount DOUBLE
);

-- Orders with a balance still to pay; AccountOpen is Access's Yes (-1) or No (0).
CREATE VIEW Receivables AS
  SELECT CASE WHEN BalanceDue > 0 THEN -1 ELSE 0 END AS AccountOpen, BillCompany AS Company, OrderDate, OrderID, CustomerID, OrderTotal, AmtPaid, BalanceDue
  FROM Orders;

INSERT INTO Employees (EmployeeID, FirstName, LastName) VALUES
  (1, 'Nancy', 'Davolio'), (2, 'Andrew', 'Fuller'), (3, 'Janet', 'Leverling');

INSERT INTO MainCategory VALUES (1, 'Red Wines'), (2, 'White Wines');

INSERT INTO SubCategory VALUES
  (1, 1, 'Cabernet and Merlot', 'Full-bodied reds'), (2, 1, 'Pinot Noir and Shiraz', 'Lighter and spicy reds'), (3, 2, 'Chardonnay and Riesling', 'Dry and sweet whites');

INSERT INTO Vendors VALUES
  (1, 'Napa Ridge Cellars', '100 Vine Rd', 'Napa', 'CA', 'USA', '(707) 555-0100'),
  (2, 'Moselblick Weingut', 'Uferstr. 4', 'Bernkastel', 'RP', 'Germany', '06531-555'),
  (3, 'Barossa Estate', '12 Valley Way', 'Tanunda', 'SA', 'Australia', '(08) 5550 1234');

INSERT INTO Products (ProductID, SubCategoryID, VendorID, Product, Description, ImageLink, VintageYear, QtyInStock, Price) VALUES
  (1, 1, 1, 'Cabernet Sauvignon 2001', 'Dark fruit, firm tannins', 'cab2001.jpg', 2001, 120, 12.00),
  (2, 3, 1, 'Chardonnay 2003', 'Oak and butter', 'chard2003.jpg', 2003, 200, 9.50),
  (3, 1, 1, 'Merlot 2002', 'Soft plum and cherry', 'merlot2002.jpg', 2002, 80, 15.00),
  (4, 2, 3, 'Pinot Noir 2000', 'Red berries, silky', 'pinot2000.jpg', 2000, 40, 22.00),
  (5, 3, 2, 'Riesling Spaetlese 2004', 'Peach and slate', 'riesling2004.jpg', 2004, 150, 8.75),
  (6, 2, 3, 'Shiraz 2002', 'Pepper and blackberry', 'shiraz2002.jpg', 2002, 90, 18.25);

INSERT INTO Customers (ID, AccountCode, CompanyName, ContactName, ContactTitle, Address, Address2, City, Region, PostalCode, Country, Phone, Fax, email, discount) VALUES
  (1, 'A-100', 'Alfreds Futterkiste', 'Maria Anders', 'Sales Representative', 'Obere Str. 57', 'Haus 2', 'Berlin', 'BE', '12209', 'Germany', '030-0074321', '030-0076545', 'maria@alfreds.example', 0.05),
  (2, 'A-101', 'Ana Trujillo Emparedados', 'Ana Trujillo', 'Owner', 'Avda. de la Constitucion 2222', 'Local 3', 'Mexico D.F.', 'DF', '05021', 'Mexico', '(5) 555-4729', '(5) 555-3745', 'ana@trujillo.example', 0),
  (3, 'A-102', 'Around the Horn', 'Thomas Hardy', 'Sales Representative', '120 Hanover Sq.', 'Floor 1', 'London', 'LDN', 'WA1 1DP', 'UK', '(171) 555-7788', '(171) 555-6750', 'thomas@horn.example', 0.1),
  (4, 'B-200', 'Berglunds snabbkop', 'Christina Berglund', 'Order Administrator', 'Berguvsvagen 8', 'Box 12', 'Lulea', 'N', 'S-958 22', 'Sweden', '0921-12 34 65', '0921-12 34 67', 'christina@berglunds.example', 0),
  (5, 'B-201', 'Bottom-Dollar Markets', 'Elizabeth Lincoln', 'Accounting Manager', '23 Tsawassen Blvd.', 'Unit 5', 'Tsawassen', 'BC', 'T2F 8M4', 'Canada', '(604) 555-4729', '(604) 555-3745', 'elizabeth@bottomdollar.example', 0.02),
  (6, 'G-300', 'Great Lakes Food Market', 'Howard Snyder', 'Marketing Manager', '2732 Baker Blvd.', 'Suite 100', 'Eugene', 'OR', '97403', 'USA', '(503) 555-7555', '(503) 555-7556', 'howard@greatlakes.example', 0);

INSERT INTO Orders (OrderID, CustomerID, SalesPerson, OrderDate, ShipMethod, Freight,
  ShipCompany, ShipName, ShipAddress, ShipAddress2, ShipCity, ShipRegion, ShipPostalCode, ShipCountry, ShipPhone,
  BillCompany, BillName, BillAddress, BillAddress2, BillCity, BillRegion, BillPostalCode, BillCountry, BillPhone,
  PaymentMethod, PaymentNumber, CardExpDate, CardholderName, OrderSubTotal, OrderTotal, AmtPaid, BalanceDue, OrderTax) VALUES
  (1, 1, 'Nancy Davolio', '2006-01-12 00:00:00', 'Ground', 14.00,
   'Alfreds Futterkiste', 'Maria Anders', 'Obere Str. 57', 'Haus 2', 'Berlin', 'BE', '12209', 'Germany', '030-0074321',
   'Alfreds Futterkiste', 'Maria Anders', 'Obere Str. 57', 'Haus 2', 'Berlin', 'BE', '12209', 'Germany', '030-0074321',
   'Cash', ' ', ' ', ' ', 39.50, 56.86, 56.86, 0.00, 3.3575),
  (2, 2, 'Andrew Fuller', '2006-01-12 00:00:00', '2-Day', 30.00,
   'Ana Trujillo Emparedados', 'Ana Trujillo', 'Avda. de la Constitucion 2222', 'Local 3', 'Mexico D.F.', 'DF', '05021', 'Mexico', '(5) 555-4729',
   'Ana Trujillo Emparedados', 'Ana Trujillo', 'Avda. de la Constitucion 2222', 'Local 3', 'Mexico D.F.', 'DF', '05021', 'Mexico', '(5) 555-4729',
   'PO (Net 30)', 'PO-1001', ' ', ' ', 43.20, 73.20, 0.00, 73.20, 0.00),
  (3, 3, 'Janet Leverling', '2006-01-13 00:00:00', 'Overnight', 84.00,
   'Around the Horn', 'Thomas Hardy', '120 Hanover Sq.', 'Floor 1', 'London', 'LDN', 'WA1 1DP', 'UK', '(171) 555-7788',
   'Around the Horn', 'Thomas Hardy', '120 Hanover Sq.', 'Floor 1', 'London', 'LDN', 'WA1 1DP', 'UK', '(171) 555-7788',
   'Visa', '411111111111111', '12/2008', 'Thomas Hardy', 74.50, 162.23, 162.23, 0.00, 3.725);

INSERT INTO OrderDetails (OrderNum, ProductID, Description, UnitPrice, LineTotal, Quantity, Discount) VALUES
  (1, 3, 'Merlot 2002', 15.00, 30.00, 2, 0),
  (1, 2, 'Chardonnay 2003', 9.50, 9.50, 1, 0),
  (2, 1, 'Cabernet Sauvignon 2001', 12.00, 43.20, 4, 0.1),
  (3, 4, 'Pinot Noir 2000', 22.00, 22.00, 1, 0),
  (3, 5, 'Riesling Spaetlese 2004', 8.75, 52.50, 6, 0);
