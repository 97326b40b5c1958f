/*
 * Fetches product rows from an Access database through OLE DB or from SQL Server through stored
 * procedures, choosing on each call by what the inherited DatabaseToUse() reports. Every method
 * builds its query, binds parameters, fills a new DataSet, closes the connection and returns what
 * GenerateDataTable makes of that DataSet. The connection string given to the constructor is the
 * only state carried between calls. On failure the connection is closed and the exception is
 * rethrown to the caller.
 */
using System;
using System.Data;
using System.Data.OleDb;
using System.Data.Common;
using System.Data.SqlClient;

namespace valmeNia
{
	public class Products : bizObj
	{
		/// <summary>
		/// Handed unchanged to each new OleDbConnection or SqlConnection, so it must suit whichever
		/// provider DatabaseToUse() selects when the call runs.
		/// </summary>
		private string connectionString;
		/// <summary>
		/// Used only by the Access branches, each of which overwrites it before building its query;
		/// the SQL Server branches never read it.
		/// </summary>
		private string strSql="";
		
		/// <summary>
		/// The argument is stored as the connection string without opening or checking anything, so
		/// a bad value first shows up as an exception from a query.
		/// </summary>
		public Products (string ServerPath)
		{
			connectionString = ServerPath;
		}
		
		/// <summary>
		/// A product ID with no matching row is not an error: Fill just adds no rows.
		/// </summary>
		public DataTable GetProduct(int productID) 
		{
			DataSet ds = new DataSet();
			if (DatabaseToUse() == DBType.Access) 
			{
				// OLE DB binds ? placeholders by position, not by name, so the "@productID" label
				// is descriptive only and the order of the Add calls is what matters.
				strSql = "Select * from Products where productID = ?";
				OleDbConnection conn = new OleDbConnection(connectionString);
				OleDbDataAdapter Adapter = new OleDbDataAdapter(strSql,conn);
				Adapter.SelectCommand.Parameters.AddWithValue("@productID", productID);
				try 
				{
					// Fill opens the closed connection itself and closes it again when done, which
					// is why this branch never calls Open.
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
				
				SqlCommand cmd = new SqlCommand("product_GetProduct",conn);
				cmd.CommandType = CommandType.StoredProcedure;
				
				cmd.Parameters.Add("@productID", SqlDbType.Int, 4);
				cmd.Parameters["@productID"].Value = productID;
				
				try 
				{
					SqlDataAdapter da = new SqlDataAdapter();
					// Because the connection is opened here, Fill leaves it open afterwards, so
					// the Close that follows is what releases it.
					conn.Open();
					da.SelectCommand = cmd;
					da.Fill(ds);
					conn.Close();
					return GenerateDataTable(ds);
				}
				catch (Exception ex) 
				{
					// Runs for any failure after the connection was created; Close on a connection
					// that never opened does nothing.
					conn.Close();
					throw ex;
				}
			}
		}
		
		/// <summary>
		/// The Access path returns every column of every product; the SQL Server path returns
		/// whatever columns product_GetProducts yields.
		/// </summary>
		public DataTable GetProducts() 
		{
			DataSet ds = new DataSet();
			if (DatabaseToUse() == DBType.Access) 
			{
				strSql = "Select * from Products";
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
				
				SqlCommand cmd = new SqlCommand("product_GetProducts",conn);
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
		
		public DataTable GetProductsbySubCategory(int subCategoryID)
		{
			DataSet ds = new DataSet();
			if (DatabaseToUse() == DBType.Access) 
			{
				strSql = "Select * from Products where subCategoryID = ?";
				OleDbConnection conn = new OleDbConnection(connectionString);
				OleDbDataAdapter Adapter = new OleDbDataAdapter(strSql,conn);
				Adapter.SelectCommand.Parameters.AddWithValue("@subCategoryID", subCategoryID);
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
				
				SqlCommand cmd = new SqlCommand("product_GetProductsbySubCategory",conn);
				cmd.CommandType = CommandType.StoredProcedure;
				
				cmd.Parameters.Add("@subCategoryID", SqlDbType.Int, 4);
				cmd.Parameters["@subCategoryID"].Value = subCategoryID;
				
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

		public DataTable GetProductsbyVendor(int vendorID)
		{
			DataSet ds = new DataSet();
			if (DatabaseToUse() == DBType.Access) 
			{
				strSql = "Select * from Products where vendorID = ?";
				OleDbConnection conn = new OleDbConnection(connectionString);
				OleDbDataAdapter Adapter = new OleDbDataAdapter(strSql,conn);
				Adapter.SelectCommand.Parameters.AddWithValue("@vendorID", vendorID);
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

				SqlCommand cmd = new SqlCommand("product_GetProductsbyVendorID",conn);
				cmd.CommandType = CommandType.StoredProcedure;

				cmd.Parameters.Add("@vendorID", SqlDbType.Int, 4);
				cmd.Parameters["@vendorID"].Value = vendorID;
				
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

		/// <summary>
		/// Keeps products in the sub-category whose vendor matches both country and state, and
		/// returns a fixed column list that includes the vendor's Company, not every product
		/// column.
		/// </summary>
		public DataTable GetProductsbySubCategoryIDandRegion(int subCategoryID, string country, string state)
		{
			DataSet ds = new DataSet();

			if (DatabaseToUse() == DBType.Access) 
			{
				strSql = "Select ";
				strSql += "P.ProductID, P.ImageLink, V.Company,P.Product,P.Description, P.VintageYear, P.Price, P.QtyInStock, ";
				strSql += " V.VendorID from Products as P ";
				strSql += "INNER JOIN Vendors as V ON V.VendorID = P.VendorID ";
				strSql += "where P.subCategoryID = ?";
				// The three placeholders are bound below in the order subCategoryID, country,
				// state; swapping the Add calls would compare the wrong values, since OLE DB
				// matches by position.
				strSql += " AND V.Country = ? AND V.State = ?";

				OleDbConnection conn = new OleDbConnection(connectionString);
				OleDbDataAdapter Adapter = new OleDbDataAdapter(strSql,conn);
				Adapter.SelectCommand.Parameters.AddWithValue("@subCategoryID", subCategoryID);
				// A null country or state is sent as an empty string, so it matches only vendors
				// whose field holds an empty string, never rows where the field is NULL.
				Adapter.SelectCommand.Parameters.AddWithValue("@country", country ?? "");
				Adapter.SelectCommand.Parameters.AddWithValue("@state", state ?? "");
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
				
				SqlCommand cmd = new SqlCommand("product_GetProductsbySubCategoryIDandRegion",conn);
				cmd.CommandType = CommandType.StoredProcedure;
				
				cmd.Parameters.Add("@subCategoryID", SqlDbType.Int, 4);
				cmd.Parameters["@subCategoryID"].Value = subCategoryID;
				
				// With size 50, a longer string is cut to its first 50 characters before it is
				// sent, so two inputs sharing those 50 characters select the same vendors.
				cmd.Parameters.Add("@country", SqlDbType.VarChar, 50);
				cmd.Parameters["@country"].Value = country ?? "";
				
				cmd.Parameters.Add("@state", SqlDbType.VarChar, 50);
				cmd.Parameters["@state"].Value = state ?? "";
				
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
