/*
 * Reads, inserts and updates customer records, with each method branching on DatabaseToUse. The
 * Access branch builds SQL text into the shared strSql field and runs it through an OleDb adapter
 * or command. The SQL Server branch calls a named stored procedure with typed parameters. Query
 * results are filled into a fresh DataSet and reduced by GenerateDataTable to its first table, or
 * null. On failure every branch closes its connection and rethrows, and text bound for Access
 * passes through the inherited correctstring while discounts pass through correctvalue.
 */
using System;
using System.Data;
using System.Data.OleDb;
using System.Data.SqlClient;

namespace valmeNia
{
	public class Customers : bizObj
	{
		/// <summary>
		/// Passed unchanged to whichever connection class the branch creates, so it must suit the
		/// provider that DatabaseToUse selects.
		/// </summary>
		private string connectionString;
		/// <summary>
		/// Holds the most recent Access statement; each Access-branch call rebuilds it from scratch
		/// before running it.
		/// </summary>
		private string strSql = "";

		public Customers(string ServerPath)
		{
			connectionString = ServerPath;
		}

		
		/// <summary>
		/// Runs a caller-supplied query and returns its first result table, or null if it produced
		/// none. Under Access the text is executed as given; under SQL Server it is handed to the
		/// gen_Search procedure as one NVarChar parameter of up to 2000 characters, and the rows
		/// are whatever that procedure returns.
		/// </summary>
		public DataTable fpRunQuery(string sqlString)
		{
			// Create Instance of DataSet 
			DataSet ds = new DataSet();
			
			if (DatabaseToUse() == DBType.Access)
			{
				strSql = sqlString;
								
				// Create a connection
				OleDbConnection oConn = new OleDbConnection(connectionString);
				// Create a data adapter
				OleDbDataAdapter oAdapter = new OleDbDataAdapter(strSql, oConn);
				// Try and fill the data set
				try
				{
					oAdapter.Fill(ds);
					oConn.Close();  // This is explicitly but it's actually not necessary because the Fill method opens and closes the connection itself
					oAdapter.Dispose();
				}
				catch (Exception fpException)
				{
					// Closing is harmless if Fill already closed the connection; the exception is
					// then rethrown to the caller.
					oConn.Close();	
					throw(fpException);
				}
				return GenerateDataTable(ds);
			}	
			else // DBType is SQL
			{
				SqlConnection myConnection = new SqlConnection(connectionString);
				SqlCommand myCommand = new SqlCommand("gen_Search", myConnection);
				myCommand.CommandType = CommandType.StoredProcedure;
				myCommand.Parameters.Add("@sqlString", SqlDbType.NVarChar, 2000);
				myCommand.Parameters["@sqlString"].Value = sqlString;
				
				// Try and fill the data set
				try
				{
					SqlDataAdapter myAdapter = new SqlDataAdapter();
					// The connection is opened explicitly, and Fill leaves an already-open
					// connection open, so the Close below is what releases it.
					myConnection.Open();
					myAdapter.SelectCommand = myCommand;
					myAdapter.Fill(ds);
					myConnection.Close();
				    return GenerateDataTable(ds);
				}
				catch (Exception fpException)
				{
					myConnection.Close();
					throw(fpException);
				}
			}
		}

		/// <summary>
		/// Returns the table of Customers rows whose ID equals CustID; when no customer matches,
		/// Fill still builds the table from the query's columns, so the caller gets an empty table
		/// rather than null.
		/// </summary>
		public DataTable GetCustomer(int CustID)
		{
			// Create Instance of DataSet 
			DataSet ds = new DataSet();
			
			if (DatabaseToUse() == DBType.Access)
			{
				// CustID is an int, so it is concatenated without quotes: 42 gives "where ID =
				// 42".
				strSql = "Select * from Customers where ID = " + CustID;
								
				// Create a connection
				OleDbConnection oConn = new OleDbConnection(connectionString);
				// Create a data adapter
				OleDbDataAdapter oAdapter = new OleDbDataAdapter(strSql, oConn);
				// Try and fill the data set
				try
				{
					oAdapter.Fill(ds);
					oConn.Close();  // This is explicitly but it's actually not necessary because the Fill method opens and closes the connection itself
					oAdapter.Dispose();
				}
				catch (Exception fpException)
				{
					oConn.Close();	
					throw(fpException);
				}
				return GenerateDataTable(ds);
			}	
			else // DBType is SQL
			{
				SqlConnection myConnection = new SqlConnection(connectionString);
				SqlCommand myCommand = new SqlCommand("cust_GetCust", myConnection);
				myCommand.CommandType = CommandType.StoredProcedure;
				myCommand.Parameters.Add("@CustID", SqlDbType.Int, 4);
				myCommand.Parameters["@CustID"].Value = CustID;
				
				// Try and fill the data set
				try
				{
					SqlDataAdapter myAdapter = new SqlDataAdapter();
					myConnection.Open();
					myAdapter.SelectCommand = myCommand;
					myAdapter.Fill(ds);
					myConnection.Close();
				    return GenerateDataTable(ds);
				}
				catch (Exception fpException)
				{
					myConnection.Close();
					throw(fpException);
				}
			}
		}

		public int AddCustomer(string CompanyName, string ContactName, string ContactTitle, string Address, string Address2, string City, 
			string Region, string PostalCode, string Country, string Phone, 
			string Fax, string email, decimal discount)
		{
			// Create Instance of DataSet 
			DataSet ds = new DataSet();
			int id;

			if (DatabaseToUse() == DBType.Access)
			{
				strSql = "Insert Into Customers (";
				strSql = strSql + "CompanyName,ContactName,ContactTitle,Address,Address2,City,Region,PostalCode,Country,Phone,Fax,email,discount";
				strSql = strSql + ") VALUES (";
				strSql = strSql + "'" + correctstring(CompanyName) + "',";
				strSql = strSql + "'" + correctstring(ContactName) + "',";
				strSql = strSql + "'" + correctstring(ContactTitle) + "',";
				strSql = strSql + "'" + correctstring(Address) + "',";
				strSql = strSql + "'" + correctstring(Address2) + "',";
				strSql = strSql + "'" + correctstring(City) + "',";
				strSql = strSql + "'" + correctstring(Region) + "',";
				strSql = strSql + "'" + correctstring(PostalCode) + "',";
				strSql = strSql + "'" + correctstring(Country) + "',";
				strSql = strSql + "'" + correctstring(Phone) + "',";
				strSql = strSql + "'" + correctstring(Fax) + "',";
				strSql = strSql + "'" + correctstring(email) + "',";
				// The discount becomes a double and is written as a quoted literal in the current
				// culture's number format, so 0.15m appears as '0.15' under a culture that uses a
				// dot.
				strSql = strSql + "'" + correctvalue(discount) + "')";
				// Create a connection
				OleDbConnection oConn = new OleDbConnection(connectionString);
				// Create a data adapter
				OleDbDataAdapter oAdapter = new OleDbDataAdapter(strSql, oConn);

				// Try and fill the data set
				try
				{
					oConn.Open();  // Kept open so the new ID can be read on the same connection
					// Because the connection is already open, Fill runs the INSERT and leaves the
					// connection open instead of closing it.
					oAdapter.Fill(ds);
					oAdapter.Dispose();
				}
				catch (Exception fpException)
				{
					// Closed here only on failure; on success the connection stays open for the
					// identity query below.
					oConn.Close();
					throw(fpException);
				}
				
				//Get new customer ID created
				try
				{
					// strSql is only a placeholder argument: CommandText is replaced before
					// execution, so the INSERT is not run a second time.
					OleDbCommand cmdID = new OleDbCommand(strSql, oConn);
					// @@IDENTITY reports the last identity value generated on this connection,
					// which is why the INSERT and this query must share oConn.
					cmdID.CommandText = "SELECT @@IDENTITY";
					id = Convert.ToInt32(cmdID.ExecuteScalar());
					oConn.Close();
				}
				catch (Exception fpException)
				{
					oConn.Close();
					throw(fpException);
				}
			    return id;
			}	
			else // DBType is SQL
			{
				// Every text parameter is declared as NVarChar(255), the discount as Money, and
				// @CustID as an output Int that the procedure sets.
				SqlConnection myConnection = new SqlConnection(connectionString);
				SqlCommand myCommand = new SqlCommand("cust_AddCustomer", myConnection);
				myCommand.CommandType = CommandType.StoredProcedure;
				myCommand.Parameters.Add("@CompanyName", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@CompanyName"].Value = CompanyName;
				myCommand.Parameters.Add("@ContactName", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@ContactName"].Value = ContactName;
				myCommand.Parameters.Add("@ContactTitle", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@ContactTitle"].Value = ContactTitle;
				myCommand.Parameters.Add("@Address", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Address"].Value = Address;
				myCommand.Parameters.Add("@Address2", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Address2"].Value = Address2;
				myCommand.Parameters.Add("@City", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@City"].Value = City;
				myCommand.Parameters.Add("@Region", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Region"].Value = Region;
				myCommand.Parameters.Add("@PostalCode", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@PostalCode"].Value = PostalCode;
				myCommand.Parameters.Add("@Country", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Country"].Value = Country;
				myCommand.Parameters.Add("@Phone", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Phone"].Value = Phone;
				myCommand.Parameters.Add("@Fax", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Fax"].Value = Fax;
				myCommand.Parameters.Add("@email", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@email"].Value = email;
				myCommand.Parameters.Add("@discount", SqlDbType.Money);
				myCommand.Parameters["@discount"].Value = discount;
				myCommand.Parameters.Add("@CustID", SqlDbType.Int, 4);
				myCommand.Parameters["@CustID"].Direction = ParameterDirection.Output;
				
				// Try and execute the command
				try
				{
					myConnection.Open();
					// The output parameter's Value is only populated once ExecuteNonQuery returns,
					// so it is read afterwards and converted to the int ID.
					myCommand.ExecuteNonQuery();
					// read the output value
					id = Convert.ToInt32(myCommand.Parameters["@CustID"].Value);
					myConnection.Close();
					return id;
				}
				catch (Exception fpException)
				{
					myConnection.Close();
					throw(fpException);
				}
			}
		}

		/// <summary>
		/// Overwrites every field of the customer whose ID is CustID. The return value differs by
		/// branch: Access returns CustID itself whatever the number of rows changed, while SQL
		/// Server returns ExecuteNonQuery's count of affected rows, e.g. 1 when one customer was
		/// updated and 0 when the ID is absent.
		/// </summary>
		public int UpdateCustomer(string CompanyName, string ContactName, string ContactTitle, string Address, string Address2, string City, 
				string Region, string PostalCode, string Country, string Phone, 
				string Fax, string email, decimal discount, 
				int CustID)
		{
			// Create Instance of DataSet 
			DataSet ds = new DataSet();
			
			if (DatabaseToUse() == DBType.Access)
			{
				strSql = "UPDATE Customers Set ";
				strSql = strSql + "CompanyName = '" + correctstring(CompanyName) + "',";
				strSql = strSql + "ContactName = '" + correctstring(ContactName) + "',";
				strSql = strSql + "ContactTitle = '" + correctstring(ContactTitle) + "',";
				strSql = strSql + "Address = '" + correctstring(Address) + "',";
				strSql = strSql + "Address2 = '" + correctstring(Address2) + "',";
				strSql = strSql + "City = '" + correctstring(City) + "',";
				strSql = strSql + "Region = '" + correctstring(Region) + "',";
				strSql = strSql + "PostalCode = '" + correctstring(PostalCode) + "',";
				strSql = strSql + "Country = '" + correctstring(Country) + "',";
				strSql = strSql + "Phone = '" + correctstring(Phone) + "',";
				strSql = strSql + "Fax = '" + correctstring(Fax) + "',";
				strSql = strSql + "email = '" + correctstring(email) + "',";
				strSql = strSql + "discount = '" + correctvalue(discount) + "'";
				// The WHERE clause is appended last; without it the UPDATE would rewrite every row
				// in Customers.
				strSql = strSql + " where ID = " + CustID;
				
				// Create a connection
				OleDbConnection oConn = new OleDbConnection(connectionString);
				// Create a data adapter
				OleDbDataAdapter oAdapter = new OleDbDataAdapter(strSql, oConn);
				// Try and fill the data set
				try
				{
					// The UPDATE yields no result set, so Fill only executes the statement and ds
					// gains no tables.
					oAdapter.Fill(ds);
					oConn.Close();  // This is explicitly but it's actually not necessary because the Fill method opens and closes the connection itself
					oAdapter.Dispose();
				}
				catch (Exception fpException)
				{
					oConn.Close();
					throw(fpException);
				}
				return CustID;
			}	
			else // DBType is SQL
			{
				SqlConnection myConnection = new SqlConnection(connectionString);
				SqlCommand myCommand = new SqlCommand("cust_UpdateCustomer", myConnection);
				myCommand.CommandType = CommandType.StoredProcedure;
				myCommand.Parameters.Add("@CompanyName", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@CompanyName"].Value = CompanyName;
				myCommand.Parameters.Add("@ContactName", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@ContactName"].Value = ContactName;
				myCommand.Parameters.Add("@ContactTitle", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@ContactTitle"].Value = ContactTitle;
				myCommand.Parameters.Add("@Address", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Address"].Value = Address;
				myCommand.Parameters.Add("@Address2", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Address2"].Value = Address2;
				myCommand.Parameters.Add("@City", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@City"].Value = City;
				myCommand.Parameters.Add("@Region", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Region"].Value = Region;
				myCommand.Parameters.Add("@PostalCode", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@PostalCode"].Value = PostalCode;
				myCommand.Parameters.Add("@Country", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Country"].Value = Country;
				myCommand.Parameters.Add("@Phone", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Phone"].Value = Phone;
				myCommand.Parameters.Add("@Fax", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@Fax"].Value = Fax;
				myCommand.Parameters.Add("@email", SqlDbType.NVarChar, 255);
				myCommand.Parameters["@email"].Value = email;
				myCommand.Parameters.Add("@discount", SqlDbType.Float);
				myCommand.Parameters["@discount"].Value = discount;
				myCommand.Parameters.Add("@CustID", SqlDbType.Int, 4);
				myCommand.Parameters["@CustID"].Value = CustID;

				// Try and execute the command
				int i;
				try
				{
					myConnection.Open();
					i = myCommand.ExecuteNonQuery();
					myConnection.Close();
					return i;
				}
				catch (Exception fpException)
				{
					myConnection.Close();
					throw(fpException);
				}
			}
		}

	}
}
