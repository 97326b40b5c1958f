using System;
using System.Data; 
using System.Data.OleDb; 
using System.Data.SqlClient; 

namespace valmeNia 
{
	public class Orders : bizObj
	{
		private string connectionString;
		private String strSql = "";

		//the constructor stores the connection string to your database 
		public Orders(string ServerPath)
		{
			//provide the ODBC object with a connection string 
			//this is user specific and could be DSN-Less or DSN-Specific 

			//the ODBC object will accept SQl statements and return results 
			connectionString = ServerPath;		
		}

		private static void AddAccessParameter(OleDbCommand command, object value)
		{
			//Access binds parameters by position, in the order they are added
			command.Parameters.Add(new OleDbParameter("?", value == null ? (object)String.Empty : value));
		}

		public DataTable GetEmployees()
		{
			DataSet objDataSetOrders = new DataSet();

			if (DatabaseToUse() == DBType.Access )
			{
				strSql= "Select EmployeeID, FirstName + ' ' + LastName as fpName from Employees";

				//first create an ODBC connection object 
				//pass in the sql connection string 
				OleDbConnection conODBC = new OleDbConnection(connectionString);

				//second create a data adapter object 
				//this accepts the sql statement as well as the 
				//connection string. 
				OleDbDataAdapter odbAdapter = new OleDbDataAdapter(strSql,conODBC);
	
				//fill the generic Data Table 
				try
				{
					//a dataset is filled with the data from the Access database 
					odbAdapter.Fill(objDataSetOrders); 
			
					conODBC.Close();
					odbAdapter.Dispose();
				}
				catch ( Exception e )
				{
					//on error close the database 
					conODBC.Close();

					//then pass the error message up one level
					throw e;
				} 

				//Call the GenerateDataTable function in the bizObj 
				//to convert this Access function into a name 
				//that can be leveraged by ASP.  By using an agreed 
				//upon name in bizObj all data functionality can be accessed
				//in the same manner between ACCESS and SQL Server
				return GenerateDataTable(objDataSetOrders);
			}
			else
			{
				SqlConnection connectionSQL = new SqlConnection(connectionString); 
				SqlCommand commandSQL = new SqlCommand("emp_GetEmployees",connectionSQL); 
				commandSQL.CommandType  = CommandType.StoredProcedure;

				try 
				{
					SqlDataAdapter sqlAdap = new SqlDataAdapter();

					connectionSQL.Open();
					sqlAdap.SelectCommand = commandSQL;
					sqlAdap.Fill(objDataSetOrders); 
					connectionSQL.Close();

					//Call the GenerateDataTable function in the bizObj 
					//to convert this SQL function into a name 
					//that can be leveraged by ASP.  By using an agreed 
					//upon name in bizObj all data functionality can be accessed
					//in the same manner between ACCESS and SQL Server
					return GenerateDataTable(objDataSetOrders);
				}
				catch ( Exception e )
				{
					//on error close the database 
					connectionSQL.Close();

					//then pass the error message up one level
					throw e ; 
				} 
			}
		}
		
		public int AddOrder(
				int CustomerID,
				string SalesPerson,	
				string ShipMethod,	
				decimal Freight,	
				string ShipCompany,	
				string ShipName,	
				string ShipAddress,	
				string ShipAddress2,	
				string ShipCity,	
				string ShipRegion,	
				string ShipPostalCode,	
				string ShipCountry,	
				string ShipPhone,	
				string BillCompany,	
				string BillName,	
				string BillAddress,	
				string BillAddress2,	
				string BillCity,	
				string BillRegion,	
				string BillPostalCode,	
				string BillCountry,	
				string BillPhone,	
				string PaymentMethod,	
				string PaymentNumber,	
				string CardExpDate,	
				string CardholderName,	
				decimal OrderSubTotal,	
				decimal OrderTotal,	
				decimal AmtPaid,	
				decimal BalanceDue,	
				decimal OrderTax
				)
		{
			DataSet objDataSetOrders = new DataSet();
			int strOrderID;

			if (DatabaseToUse() == DBType.Access )
			{
				strSql = "Insert Into Orders (";
				strSql = strSql + "CustomerID,SalesPerson,OrderDate,ShipMethod,Freight,ShipCompany,ShipName,ShipAddress,ShipAddress2,ShipCity,ShipRegion,ShipPostalCode,ShipCountry,ShipPhone,BillCompany,BillName,BillAddress,BillAddress2,BillCity,BillRegion,BillPostalCode,BillCountry,BillPhone,PaymentMethod,PaymentNumber,CardExpDate,CardholderName,OrderSubTotal,OrderTotal,AmtPaid,BalanceDue,OrderTax";
				strSql = strSql + ") VALUES (";

				strSql = strSql + "?,?,?,?,?,?,?,?,?,?,";
				strSql = strSql + "?,?,?,?,?,?,?,?,?,?,";
				strSql = strSql + "?,?,?,?,?,?,?,?,?,?,";
				strSql = strSql + "?,?)";
				//first create an ODBC connection object 
				//pass in the sql connection string 
				OleDbConnection conODBC = new OleDbConnection(connectionString);

				//bind the values in the order of the columns above
				OleDbCommand insertCommand = new OleDbCommand(strSql, conODBC);

				//CustomerID value 
				AddAccessParameter(insertCommand, CustomerID);
				AddAccessParameter(insertCommand, SalesPerson);
				AddAccessParameter(insertCommand, System.DateTime.Today.ToString(  ));
				AddAccessParameter(insertCommand, ShipMethod);
				AddAccessParameter(insertCommand, correctvalue( Freight ));
				AddAccessParameter(insertCommand, ShipCompany);
				AddAccessParameter(insertCommand, ShipName);
				AddAccessParameter(insertCommand, ShipAddress);
				AddAccessParameter(insertCommand, ShipAddress2);
				AddAccessParameter(insertCommand, ShipCity);
				AddAccessParameter(insertCommand, ShipRegion);
				AddAccessParameter(insertCommand, ShipPostalCode);
				AddAccessParameter(insertCommand, ShipCountry);
				AddAccessParameter(insertCommand, ShipPhone);
				AddAccessParameter(insertCommand, BillCompany);
				AddAccessParameter(insertCommand, BillName);
				AddAccessParameter(insertCommand, BillAddress);
				AddAccessParameter(insertCommand, BillAddress2);
				AddAccessParameter(insertCommand, BillCity);
				AddAccessParameter(insertCommand, BillRegion);
				AddAccessParameter(insertCommand, BillPostalCode);
				AddAccessParameter(insertCommand, BillCountry);
				AddAccessParameter(insertCommand, BillPhone);
				AddAccessParameter(insertCommand, PaymentMethod);
				AddAccessParameter(insertCommand, PaymentNumber);
				AddAccessParameter(insertCommand, CardExpDate);
				AddAccessParameter(insertCommand, CardholderName);
				AddAccessParameter(insertCommand, correctvalue( OrderSubTotal));
				AddAccessParameter(insertCommand, correctvalue( OrderTotal));
				AddAccessParameter(insertCommand, correctvalue( AmtPaid));
				AddAccessParameter(insertCommand, correctvalue( BalanceDue));
				AddAccessParameter(insertCommand, correctvalue( OrderTax));

				//second create a data adapter object 
				//this accepts the command holding the sql statement 
				//and the connection. 
				OleDbDataAdapter odbAdapter = new OleDbDataAdapter(insertCommand);
	
				//fill the generic Data Table 
				try
				{
					//a dataset is filled with the data from the Access database 
					conODBC.Open();  // kept open so the new ID can be read on the same connection
					odbAdapter.Fill(objDataSetOrders); 
				}
				catch ( Exception e )
				{
					//on error close the database 
					conODBC.Close();

					//then pass the error message up one level
					throw e;
				} 

				//identity property is set in SQL Server but not Access
				//so for Access above function need to retrieve the AutoNumber generated
				//and return back to caller  
				try
				{
					//build the retrieve string and execute the sql on the still open connection

					OleDbCommand adoCommand = new OleDbCommand(strSql, conODBC);
					adoCommand.CommandText = "SELECT @@IDENTITY";  
					strOrderID = (int)adoCommand.ExecuteScalar(); 					
				}
				catch ( Exception e )
				{
					//on error close the database 
					conODBC.Close();

					//then pass the error message up one level
					throw e ;
				}

				//always close the connection 
				conODBC.Close();
				odbAdapter.Dispose();

				return strOrderID;
			}
			else
			{

				SqlConnection connectionSQL = new SqlConnection(connectionString); 
				SqlCommand commandSQL = new SqlCommand("order_AddOrder",connectionSQL); 
				commandSQL.CommandType  = CommandType.StoredProcedure;
			
				//bind the parameters
				commandSQL.Parameters.Add("@customerid",SqlDbType.Int,4); 
				commandSQL.Parameters["@customerid"].Value = CustomerID; 

				commandSQL.Parameters.Add("@SalesPerson",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@SalesPerson"].Value = SalesPerson; 

				commandSQL.Parameters.Add("@ShipMethod",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipMethod"].Value = ShipMethod; 

				commandSQL.Parameters.Add("@Freight",SqlDbType.Money); 
				commandSQL.Parameters["@Freight"].Value = Freight; 

				commandSQL.Parameters.Add("@ShipCompany",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipCompany"].Value = ShipCompany; 

				commandSQL.Parameters.Add("@ShipName",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipName"].Value = ShipName; 

				commandSQL.Parameters.Add("@ShipAddress",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipAddress"].Value = ShipAddress; 

				commandSQL.Parameters.Add("@ShipAddress2",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipAddress2"].Value = ShipAddress2; 

				commandSQL.Parameters.Add("@ShipCity",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipCity"].Value = ShipCity; 

				commandSQL.Parameters.Add("@ShipRegion",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipRegion"].Value = ShipRegion; 

				commandSQL.Parameters.Add("@ShipPostalCode",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipPostalCode"].Value = ShipPostalCode; 

				commandSQL.Parameters.Add("@ShipCountry",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipCountry"].Value = ShipCountry; 

				commandSQL.Parameters.Add("@ShipPhone",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipPhone"].Value = ShipPhone; 

				commandSQL.Parameters.Add("@BillCompany",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillCompany"].Value = BillCompany; 

				commandSQL.Parameters.Add("@BillName",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillName"].Value = BillName; 

				commandSQL.Parameters.Add("@BillAddress",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillAddress"].Value = BillAddress; 

				commandSQL.Parameters.Add("@BillAddress2",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillAddress2"].Value = BillAddress2; 

				commandSQL.Parameters.Add("@BillCity",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillCity"].Value = BillCity; 

				commandSQL.Parameters.Add("@BillRegion",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillRegion"].Value = BillRegion; 

				commandSQL.Parameters.Add("@BillPostalCode",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillPostalCode"].Value = BillPostalCode; 

				commandSQL.Parameters.Add("@BillCountry",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillCountry"].Value = BillCountry; 

				commandSQL.Parameters.Add("@BillPhone",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillPhone"].Value = BillPhone; 

				commandSQL.Parameters.Add("@PaymentMethod",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@PaymentMethod"].Value = PaymentMethod; 

				commandSQL.Parameters.Add("@PaymentNumber",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@PaymentNumber"].Value = PaymentNumber; 

				commandSQL.Parameters.Add("@CardExpDate",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@CardExpDate"].Value = CardExpDate; 

				commandSQL.Parameters.Add("@CardholderName",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@CardholderName"].Value = CardholderName; 

				commandSQL.Parameters.Add("@OrderSubTotal",SqlDbType.Money); 
				commandSQL.Parameters["@OrderSubTotal"].Value = OrderSubTotal; 

				commandSQL.Parameters.Add("@OrderTotal",SqlDbType.Money); 
				commandSQL.Parameters["@OrderTotal"].Value = OrderTotal; 

				commandSQL.Parameters.Add("@AmtPaid",SqlDbType.Money); 
				commandSQL.Parameters["@AmtPaid"].Value = AmtPaid;

				commandSQL.Parameters.Add("@BalanceDue",SqlDbType.Money); 
				commandSQL.Parameters["@BalanceDue"].Value = BalanceDue;

				commandSQL.Parameters.Add("@OrderTax",SqlDbType.Money); 
				commandSQL.Parameters["@OrderTax"].Value = OrderTax;

				//bind the output variables
				commandSQL.Parameters.Add("@OrderID",SqlDbType.Int,4); 
				commandSQL.Parameters["@OrderID"].Direction = ParameterDirection.Output; 
				
				
				try 
				{
					connectionSQL.Open();

					//execute so stored procedure object populates the command object
					//thereby populating the parameters object
					commandSQL.ExecuteNonQuery();

					//parametr[31] is the order number which is the identifier for orders
					strOrderID = Convert.ToInt32(commandSQL.Parameters[31].Value);

					connectionSQL.Close();

					return strOrderID;
				}
				catch ( Exception e )
				{
					//on error close the database 
					connectionSQL.Close();

					//then pass the error message up one level
					throw e ; 
				} 
			}
		}

		public int UpdateOrder(
			int OrderID,
			string SalesPerson,	
			string ShipMethod,
			decimal Freight,	
			string ShipCompany,	
			string ShipName,	
			string ShipAddress,	
			string ShipAddress2,	
			string ShipCity,	
			string ShipRegion,	
			string ShipPostalCode,	
			string ShipCountry,	
			string ShipPhone,	
			string BillCompany,	
			string BillName,	
			string BillAddress,	
			string BillAddress2,	
			string BillCity,	
			string BillRegion,	
			string BillPostalCode,	
			string BillCountry,	
			string BillPhone,	
			string PaymentMethod,	
			string PaymentNumber,	
			string CardExpDate,	
			string CardholderName,	
			decimal OrderSubTotal,	
			decimal OrderTotal,	
			decimal AmtPaid,	
			decimal BalanceDue,	
			decimal OrderTax
			)
		{
			DataSet objDataSetOrders = new DataSet();
  
			if (DatabaseToUse() == DBType.Access )
			{
				strSql = "UPDATE Orders Set ";
				strSql = strSql + "SalesPerson = ?,";
				strSql = strSql + "ShipMethod = ?,";
				strSql = strSql + "Freight = ?,";
				strSql = strSql + "ShipCompany = ?,";
				strSql = strSql + "ShipName = ?,";
				strSql = strSql + "ShipAddress = ?,";
				strSql = strSql + "ShipAddress2 = ?,";
				strSql = strSql + "ShipCity = ?,";
				strSql = strSql + "ShipRegion = ?,";
				strSql = strSql + "ShipPostalCode = ?,";
				strSql = strSql + "ShipCountry = ?,";
				strSql = strSql + "ShipPhone = ?,";
				strSql = strSql + "BillCompany = ?,";
				strSql = strSql + "BillName = ?,";
				strSql = strSql + "BillAddress = ?,";
				strSql = strSql + "BillAddress2 = ?,";
				strSql = strSql + "BillCity = ?,";
				strSql = strSql + "BillRegion = ?,";
				strSql = strSql + "BillPostalCode = ?,";
				strSql = strSql + "BillCountry = ?,";
				strSql = strSql + "BillPhone = ?,";
				strSql = strSql + "PaymentMethod = ?,";
				strSql = strSql + "PaymentNumber = ?,";
				strSql = strSql + "CardExpDate = ?,";
				strSql = strSql + "CardholderName = ?,";
				strSql = strSql + "OrderSubTotal = ?,";
				strSql = strSql + "OrderTotal = ?,";
				strSql = strSql + "AmtPaid = ?,";
				strSql = strSql + "BalanceDue = ?,";
				strSql = strSql + "OrderTax = ?"; 
				strSql = strSql + " where OrderID = ?";

				//first create an ODBC connection object 
				//pass in the sql connection string 
				OleDbConnection conODBC = new OleDbConnection(connectionString);

				//bind the values in the order of the columns above
				OleDbCommand updateCommand = new OleDbCommand(strSql, conODBC);
				AddAccessParameter(updateCommand, SalesPerson);
				AddAccessParameter(updateCommand, ShipMethod);
				AddAccessParameter(updateCommand, correctvalue( Freight ));
				AddAccessParameter(updateCommand, ShipCompany);
				AddAccessParameter(updateCommand, ShipName);
				AddAccessParameter(updateCommand, ShipAddress);
				AddAccessParameter(updateCommand, ShipAddress2);
				AddAccessParameter(updateCommand, ShipCity);
				AddAccessParameter(updateCommand, ShipRegion);
				AddAccessParameter(updateCommand, ShipPostalCode);
				AddAccessParameter(updateCommand, ShipCountry);
				AddAccessParameter(updateCommand, ShipPhone);
				AddAccessParameter(updateCommand, BillCompany);
				AddAccessParameter(updateCommand, BillName);
				AddAccessParameter(updateCommand, BillAddress);
				AddAccessParameter(updateCommand, BillAddress2);
				AddAccessParameter(updateCommand, BillCity);
				AddAccessParameter(updateCommand, BillRegion);
				AddAccessParameter(updateCommand, BillPostalCode);
				AddAccessParameter(updateCommand, BillCountry);
				AddAccessParameter(updateCommand, BillPhone);
				AddAccessParameter(updateCommand, PaymentMethod);
				AddAccessParameter(updateCommand, PaymentNumber);
				AddAccessParameter(updateCommand, CardExpDate);
				AddAccessParameter(updateCommand, CardholderName);
				AddAccessParameter(updateCommand, correctvalue( OrderSubTotal));
				AddAccessParameter(updateCommand, correctvalue( OrderTotal));
				AddAccessParameter(updateCommand, correctvalue( AmtPaid));
				AddAccessParameter(updateCommand, correctvalue( BalanceDue ));
				AddAccessParameter(updateCommand, correctvalue( OrderTax  ));
				AddAccessParameter(updateCommand, OrderID);

				//second create a data adapter object 
				//this accepts the command holding the sql statement 
				//and the connection. 
				OleDbDataAdapter odbAdapter = new OleDbDataAdapter(updateCommand);
	
				//fill the generic Data Table 
				try
				{
					//a dataset is filled with the data from the Access database 
					odbAdapter.Fill(objDataSetOrders); 

					//close the connection 
					conODBC.Close();
					odbAdapter.Dispose();
				}
				catch ( Exception e )
				{
					//on error close the database 
					conODBC.Close();

					//then pass the error message up one level
					throw e;
				} 

				return OrderID;
			}
			else
			{
				SqlConnection connectionSQL = new SqlConnection(connectionString); 
				SqlCommand commandSQL = new SqlCommand("order_UpdateOrder",connectionSQL); 
				commandSQL.CommandType  = CommandType.StoredProcedure;

				//bind the parameters
				commandSQL.Parameters.Add("@Orderid",SqlDbType.Int,4); 
				commandSQL.Parameters["@Orderid"].Value = OrderID; 

				commandSQL.Parameters.Add("@SalesPerson",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@SalesPerson"].Value = SalesPerson; 

				commandSQL.Parameters.Add("@ShipMethod",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipMethod"].Value = ShipMethod; 

				commandSQL.Parameters.Add("@Freight",SqlDbType.Money); 
				commandSQL.Parameters["@Freight"].Value = Freight; 

				commandSQL.Parameters.Add("@ShipCompany",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipCompany"].Value = ShipCompany; 

				commandSQL.Parameters.Add("@ShipName",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipName"].Value = ShipName; 

				commandSQL.Parameters.Add("@ShipAddress",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipAddress"].Value = ShipAddress; 

				commandSQL.Parameters.Add("@ShipAddress2",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipAddress2"].Value = ShipAddress2; 

				commandSQL.Parameters.Add("@ShipCity",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipCity"].Value = ShipCity; 

				commandSQL.Parameters.Add("@ShipRegion",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipRegion"].Value = ShipRegion; 

				commandSQL.Parameters.Add("@ShipPostalCode",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipPostalCode"].Value = ShipPostalCode; 

				commandSQL.Parameters.Add("@ShipCountry",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipCountry"].Value = ShipCountry; 

				commandSQL.Parameters.Add("@ShipPhone",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@ShipPhone"].Value = ShipPhone; 

				commandSQL.Parameters.Add("@BillCompany",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillCompany"].Value = BillCompany; 

				commandSQL.Parameters.Add("@BillName",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillName"].Value = BillName; 

				commandSQL.Parameters.Add("@BillAddress",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillAddress"].Value = BillAddress; 

				commandSQL.Parameters.Add("@BillAddress2",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillAddress2"].Value = BillAddress2; 

				commandSQL.Parameters.Add("@BillCity",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillCity"].Value = BillCity; 

				commandSQL.Parameters.Add("@BillRegion",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillRegion"].Value = BillRegion; 

				commandSQL.Parameters.Add("@BillPostalCode",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillPostalCode"].Value = BillPostalCode; 

				commandSQL.Parameters.Add("@BillCountry",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillCountry"].Value = BillCountry; 

				commandSQL.Parameters.Add("@BillPhone",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@BillPhone"].Value = BillPhone; 

				commandSQL.Parameters.Add("@PaymentMethod",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@PaymentMethod"].Value = PaymentMethod; 

				commandSQL.Parameters.Add("@PaymentNumber",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@PaymentNumber"].Value = PaymentNumber; 

				commandSQL.Parameters.Add("@CardExpDate",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@CardExpDate"].Value = CardExpDate; 

				commandSQL.Parameters.Add("@CardholderName",SqlDbType.NVarChar,150); 
				commandSQL.Parameters["@CardholderName"].Value = CardholderName; 

				commandSQL.Parameters.Add("@OrderSubTotal",SqlDbType.Money); 
				commandSQL.Parameters["@OrderSubTotal"].Value = OrderSubTotal; 

				commandSQL.Parameters.Add("@OrderTotal",SqlDbType.Money); 
				commandSQL.Parameters["@OrderTotal"].Value = OrderTotal; 

				commandSQL.Parameters.Add("@AmtPaid",SqlDbType.Money); 
				commandSQL.Parameters["@AmtPaid"].Value = AmtPaid;

				commandSQL.Parameters.Add("@BalanceDue",SqlDbType.Money); 
				commandSQL.Parameters["@BalanceDue"].Value = BalanceDue;

				commandSQL.Parameters.Add("@OrderTax",SqlDbType.Money); 
				commandSQL.Parameters["@OrderTax"].Value = OrderTax;

				
				try 
				{
					connectionSQL.Open();
					int rows;

					rows = commandSQL.ExecuteNonQuery();
					connectionSQL.Close();

					return rows;

				}
				catch ( Exception e )
				{
					//on error close the database 
					connectionSQL.Close();

					//then pass the error message up one level
					throw e ; 
				} 
			}
		}
	
		//AddLineItem
		public int AddLineItem(
			int OrderNum,
			int ProductID,
			string Description,	
			decimal UnitPrice,
			decimal LineTotal,	
			int Quantity,	
			decimal Discount	
			)
		{
			DataSet objDataSetOrders = new DataSet();

			if (DatabaseToUse() == DBType.Access )
			{

				strSql = "Insert Into OrderDetails (";
				strSql = strSql + "OrderNum,ProductID,Description,UnitPrice,LineTotal,Quantity,Discount";
				strSql = strSql + ") VALUES (";

				strSql = strSql + "?,?,?,?,?,?,?)";
				//first create an ODBC connection object 
				//pass in the sql connection string 
				OleDbConnection conODBC = new OleDbConnection(connectionString);

				//bind the values in the order of the columns above
				OleDbCommand insertCommand = new OleDbCommand(strSql, conODBC);

				// Add order number
				AddAccessParameter(insertCommand, OrderNum);
				AddAccessParameter(insertCommand, correctvalue( ProductID ));
				AddAccessParameter(insertCommand, Description);
				AddAccessParameter(insertCommand, correctvalue( UnitPrice ));
				AddAccessParameter(insertCommand, correctvalue( LineTotal ));
				AddAccessParameter(insertCommand, correctvalue( Quantity ));
				AddAccessParameter(insertCommand, correctvalue( Discount ));

				//second create a data adapter object 
				//this accepts the command holding the sql statement 
				//and the connection. 
				OleDbDataAdapter odbAdapter = new OleDbDataAdapter(insertCommand);
	
				//fill the generic Data Table 
				try
				{
					//a dataset is filled with the data from the Access database 
					odbAdapter.Fill(objDataSetOrders); 
					conODBC.Close();
					odbAdapter.Dispose();
				}
				catch ( Exception e )
				{
					//on error close the database 
					conODBC.Close();

					//then pass the error message up one level
					throw e;
				} 
	
				return OrderNum;
			}
			else //SQL Server version is used
			{

				SqlConnection connectionSQL = new SqlConnection(connectionString); 
				SqlCommand commandSQL = new SqlCommand("order_AddLineItem",connectionSQL); 
				commandSQL.CommandType  = CommandType.StoredProcedure;
			
				//bind the parameters
				commandSQL.Parameters.Add("@OrderNum",SqlDbType.Int,4); 
				commandSQL.Parameters["@OrderNum"].Value = OrderNum; 
				
				commandSQL.Parameters.Add("@ProductID",SqlDbType.Int,4); 
				commandSQL.Parameters["@ProductID"].Value = ProductID; 

				commandSQL.Parameters.Add("@Description",SqlDbType.NVarChar,255); 
				commandSQL.Parameters["@Description"].Value = Description; 
				
				commandSQL.Parameters.Add("@UnitPrice",SqlDbType.Money); 
				commandSQL.Parameters["@UnitPrice"].Value = UnitPrice; 
				
				commandSQL.Parameters.Add("@LineTotal",SqlDbType.Money); 
				commandSQL.Parameters["@LineTotal"].Value = LineTotal; 
				
				commandSQL.Parameters.Add("@Quantity",SqlDbType.Int,4); 
				commandSQL.Parameters["@Quantity"].Value = Quantity; 
				
				commandSQL.Parameters.Add("@Discount",SqlDbType.Real); 
				commandSQL.Parameters["@Discount"].Value = Discount; 
				
				try 
				{
					connectionSQL.Open();
					int rows;

					rows = commandSQL.ExecuteNonQuery();
					connectionSQL.Close();

					return rows;

				}
				catch ( Exception e )
				{
					//on error close the database 
					connectionSQL.Close();

					//then pass the error message up one level
					throw e ; 
				} 
			}		

		}

		public int DeleteLineItem(
			int OrderNum
			)
		{
			DataSet objDataSetOrders = new DataSet();

			if (DatabaseToUse() == DBType.Access )
			{
				strSql = "DELETE  from OrderDetails where OrderNum = " + OrderNum;
				//first create an ODBC connection object 
				//pass in the sql connection string 
				OleDbConnection conODBC = new OleDbConnection(connectionString);

				//second create a data adapter object 
				//this accepts the sql statement as well as the 
				//connection string. 
				OleDbDataAdapter odbAdapter = new OleDbDataAdapter(strSql,conODBC);
	
				//fill the generic Data Table 
				try
				{
					//a dataset is filled with the data from the Access database 
					odbAdapter.Fill(objDataSetOrders); 

					conODBC.Close();
					odbAdapter.Dispose();
				}
				catch ( Exception e )
				{
					//on error close the database 
					conODBC.Close();

					//then pass the error message up one level
					throw e;
				} 
				return OrderNum;

			}
			else
			{
				SqlConnection connectionSQL = new SqlConnection(connectionString); 
				SqlCommand commandSQL = new SqlCommand("order_DeleteLineItems",connectionSQL); 
				commandSQL.CommandType  = CommandType.StoredProcedure;

				//bind the parameters
				commandSQL.Parameters.Add("@OrderNum",SqlDbType.Int,4); 
				commandSQL.Parameters["@OrderNum"].Value = OrderNum; 

				try 
				{
					connectionSQL.Open();
					int rows;

					rows = commandSQL.ExecuteNonQuery();
					connectionSQL.Close();

					return rows;

				}
				catch ( Exception e )
				{
					//on error close the database 
					connectionSQL.Close();

					//then pass the error message up one level
					throw e ; 
				} 
			}
		}

		//GetOrder
		public DataTable GetOrder(
					int OrderNum
					)
		{
			DataSet objDataSetOrders = new DataSet();

			if (DatabaseToUse() == DBType.Access )
			{
				strSql = "Select * from Orders as ORD INNER JOIN OrderDetails as ORDDET on ORD.orderid=ORDDET.ordernum where OrderID= " + OrderNum;

				//first create an ODBC connection object 
				//pass in the sql connection string 
				OleDbConnection conODBC = new OleDbConnection(connectionString);

				//second create a data adapter object 
				//this accepts the sql statement as well as the 
				//connection string. 
				OleDbDataAdapter odbAdapter = new OleDbDataAdapter(strSql,conODBC);
	
				//fill the generic Data Table 
				try
				{
					//a dataset is filled with the data from the Access database 
					odbAdapter.Fill(objDataSetOrders); 

					conODBC.Close();
					odbAdapter.Dispose();
				}
				catch ( Exception e )
				{
					//on error close the database 
					conODBC.Close();

					//then pass the error message up one level
					throw e;
				} 

				//Call the GenerateDataTable function in the bizObj 
				//to convert this Access function into a name 
				//that can be leveraged by ASP.  By using an agreed 
				//upon name in bizObj all data functionality can be accessed
				//in the same manner between ACCESS and SQL Server
				return GenerateDataTable(objDataSetOrders);
			}
			else
			{
				SqlConnection connectionSQL = new SqlConnection(connectionString); 
				SqlCommand commandSQL = new SqlCommand("order_GetOrder",connectionSQL); 
				commandSQL.CommandType  = CommandType.StoredProcedure;
			
				commandSQL.Parameters.Add("@OrderNum",SqlDbType.Int,4); 
				commandSQL.Parameters["@OrderNum"].Value = OrderNum; 

			
				try 
				{
					SqlDataAdapter sqlAdap = new SqlDataAdapter();

					connectionSQL.Open();
					sqlAdap.SelectCommand = commandSQL;
					sqlAdap.Fill(objDataSetOrders); 
					connectionSQL.Close();

					//Call the GenerateDataTable function in the bizObj 
					//to convert this SQL function into a name 
					//that can be leveraged by ASP.  By using an agreed 
					//upon name in bizObj all data functionality can be accessed
					//in the same manner between ACCESS and SQL Server
					return GenerateDataTable(objDataSetOrders);
				}
				catch ( Exception e )
				{
					//on error close the database 
					connectionSQL.Close();

					//then pass the error message up one level
					throw e ; 
				} 
			}
		}
	}
}
