/*
 * Builds sales and receivables reports as DataTables, reading from Access with inline SQL or from
 * SQL Server through stored procedures, depending on the inherited DatabaseToUse(). Each report
 * fills a new DataSet, closes the connection, and returns the result of GenerateDataTable. The two
 * sales reports take a date range, and the open-invoice report takes no input. If a call fails,
 * the connection is closed and the exception is rethrown.
 */
using System;
using System.Data;
using System.Data.OleDb;
using System.Data.Common;
using System.Data.SqlClient;

namespace valmeNia
{
	public class Reports : bizObj
	{
		private string connectionString;
		private string strSql="";
		
		public Reports (string ServerPath)
		{
			connectionString = ServerPath;
		}
		/// <summary>
		/// Returns one row per order in the range; on Access the rows are sorted oldest first and
		/// carry subtotal, freight, tax and total.
		/// </summary>
		public DataTable SalesByDate(DateTime beginDate, DateTime endDate)
		{
			DataSet ds = new DataSet();

			if (DatabaseToUse() == DBType.Access) 
			{
				// BETWEEN includes both ends, so if endDate is midnight, an order stamped exactly
				// then is kept but one later that same day is dropped.
				strSql = "Select OrderDate, OrderSubtotal, Freight, OrderTax," +
					"OrderTotal from Orders where OrderDate between ? and ? Order By OrderDate ASC;";
				OleDbConnection conn = new OleDbConnection(connectionString);
				OleDbDataAdapter Adapter = new OleDbDataAdapter(strSql,conn);
				// The parameters are bound as Date in the order begin then end, matching the two
				// placeholders by position.
				Adapter.SelectCommand.Parameters.Add("@beginDate", OleDbType.Date).Value = beginDate;
				Adapter.SelectCommand.Parameters.Add("@enddate", OleDbType.Date).Value = endDate;
				try 
				{
					Adapter.Fill(ds);
					conn.Close();
					Adapter.Dispose();
				}
				catch (Exception ex) 
				{
					conn.Close();
					throw ex;
				}
				return GenerateDataTable(ds);
			}
			else 
			{
				SqlConnection conn = new SqlConnection(connectionString);
				
				SqlCommand cmd = new SqlCommand("reports_SalesByDate",conn);
				cmd.CommandType = CommandType.StoredProcedure;
				
				cmd.Parameters.Add("@beginDate", SqlDbType.DateTime);
				cmd.Parameters["@beginDate"].Value = beginDate;
				
				cmd.Parameters.Add("@enddate", SqlDbType.DateTime);
				cmd.Parameters["@enddate"].Value = endDate;
				
				try 
				{
					SqlDataAdapter da = new SqlDataAdapter();
					// Opening explicitly means Fill leaves the connection open, so the Close after
					// it, or the one in the catch, is what releases it.
					conn.Open();
					da.SelectCommand = cmd;
					da.Fill(ds);
					conn.Close();
					return GenerateDataTable(ds);
				}
				catch (Exception ex) 
				{
					conn.Close();
					throw ex;
				}
			}
		}//SalesByDate Proc.
		
		/// <summary>
		/// Returns one row per order line in the range, not per-product totals; the Access path
		/// orders the rows by ProductID, so lines for the same product sit together for a caller to
		/// sum.
		/// </summary>
		public DataTable SalesByProduct(DateTime beginDate, DateTime endDate)
		{
			DataSet ds = new DataSet();

			if (DatabaseToUse() == DBType.Access) 
			{
				strSql = "Select OD.ProductID,OD.Description,OD.UnitPrice,OD.Quantity,OD.LineTotal ";
				strSql += "from OrderDetails OD ";
				// An order line links to its order through OrderNum = OrderID, and the date filter
				// is taken from the joined order.
				strSql += "INNER JOIN Orders O on OD.OrderNum=O.OrderID ";
				strSql += "where O.OrderDate between ? and ?";
				strSql += " ORDER BY OD.ProductID";
				OleDbConnection conn = new OleDbConnection(connectionString);
				OleDbDataAdapter Adapter = new OleDbDataAdapter(strSql,conn);
				Adapter.SelectCommand.Parameters.Add("@beginDate", OleDbType.Date).Value = beginDate;
				Adapter.SelectCommand.Parameters.Add("@enddate", OleDbType.Date).Value = endDate;
				try 
				{
					Adapter.Fill(ds);
					conn.Close();
					Adapter.Dispose();
				}
				catch (Exception ex) 
				{
					conn.Close();
					throw ex;
				}
				return GenerateDataTable(ds);
			}
			else 
			{
				SqlConnection conn = new SqlConnection(connectionString);
				
				SqlCommand cmd = new SqlCommand("reports_GetProductSales",conn);
				cmd.CommandType = CommandType.StoredProcedure;
				
				cmd.Parameters.Add("@beginDate", SqlDbType.DateTime);
				cmd.Parameters["@beginDate"].Value = beginDate;
				
				cmd.Parameters.Add("@enddate", SqlDbType.DateTime);
				cmd.Parameters["@enddate"].Value = endDate;
				
				try 
				{
					SqlDataAdapter da = new SqlDataAdapter();
					conn.Open();
					da.SelectCommand = cmd;
					da.Fill(ds);
					conn.Close();
					return GenerateDataTable(ds);
				}
				catch (Exception ex) 
				{
					conn.Close();
					throw ex;
				}
			}
		}//SalesByProduct Proc
		
		public DataTable GetOpenInvoices() 
		{
			DataSet ds = new DataSet();
			if (DatabaseToUse() == DBType.Access) 
			{
				// Access stores a true Yes/No value as -1, so this keeps the receivables marked
				// open, sorted by company and then by order date.
				strSql = "Select * from Receivables where [AccountOpen] = -1 ORDER By Company Asc,OrderDate Asc;";
				OleDbConnection conn = new OleDbConnection(connectionString);
				OleDbDataAdapter Adapter = new OleDbDataAdapter(strSql,conn);
				try 
				{
					Adapter.Fill(ds);
					conn.Close();
					Adapter.Dispose();
				}
				catch (Exception ex) 
				{
					conn.Close();
					throw ex;
				}
				return GenerateDataTable(ds);
			}
			else 
			{
				SqlConnection conn = new SqlConnection(connectionString);
				
				// Takes no parameters, so any selection of open invoices is up to the procedure.
				SqlCommand cmd = new SqlCommand("reports_GetOpenInvoices",conn);
				cmd.CommandType = CommandType.StoredProcedure;
				
				try 
				{
					SqlDataAdapter da = new SqlDataAdapter();
					conn.Open();
					da.SelectCommand = cmd;
					da.Fill(ds);
					conn.Close();
					return GenerateDataTable(ds);
				}
				catch (Exception ex) 
				{
					conn.Close();
					throw ex;
				}
			}
		}
	}
	
}
