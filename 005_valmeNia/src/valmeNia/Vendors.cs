/*
 * Reads vendor data from Access with inline SQL or from SQL Server through stored procedures,
 * choosing per call by the inherited DatabaseToUse(). The constructor and all three queries are
 * private, so only code inside this class can create an instance or run them. Each query fills a
 * new DataSet, closes its connection, and returns the result of GenerateDataTable. On failure it
 * closes the connection and rethrows.
 */
using System;
using System.Data;
using System.Data.OleDb;
using System.Data.Common;
using System.Data.SqlClient;

namespace valmeNia
{
	public class Vendors : bizObj
	{
		/// <summary>
		/// Passed unchanged to every connection this class creates; nothing validates it before the
		/// first query.
		/// </summary>
		private string connectionString;
		private string strSql="";
		
		private Vendors (string ServerPath)
		{
			connectionString = ServerPath;
		}
		
		/// <summary>
		/// Returns all vendors with no filter.
		/// </summary>
		private DataTable GetVendors() 
		{
			DataSet ds = new DataSet();
			if (DatabaseToUse() == DBType.Access) 
			{
				strSql = "Select * from Vendors";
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
				
				SqlCommand cmd = new SqlCommand("vendor_GetVendors",conn);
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
		
		/// <summary>
		/// A vendor ID with no match adds no rows rather than raising an error.
		/// </summary>
		private DataTable GetVendor(int vendorID) 
		{
			DataSet ds = new DataSet();
			if (DatabaseToUse() == DBType.Access) 
			{
				strSql = "Select * from Vendors where vendorID = ?";
				OleDbConnection conn = new OleDbConnection(connectionString);
				OleDbDataAdapter Adapter = new OleDbDataAdapter(strSql,conn);
				// The name is descriptive only; OLE DB binds this value to the single ? by
				// position.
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
				
				SqlCommand cmd = new SqlCommand("vendor_GetVendor",conn);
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
		/// Lists each distinct country and state pair among vendors that have at least one product
		/// in the sub-category, sorted by country, then state; these are the pairs
		/// GetProductsbySubCategoryIDandRegion can match.
		/// </summary>
		private DataTable GetRegionbySubCategoryID(int subCategoryID)
		{
			DataSet ds = new DataSet();

			if (DatabaseToUse() == DBType.Access) 
			{
				// The join yields one row per matching product, so DISTINCT is what collapses
				// repeats; for example, two vendors in the same state with three matching products
				// each would give six identical rows without it, one with it.
				strSql = "Select DISTINCT  V.Country, V.State from Vendors as V ";
				strSql += "INNER JOIN Products as P ON P.VendorID = V.VendorID ";
				strSql += "where P.subCategoryID = ?";
				strSql += " ORDER BY V.Country ASC, V.State ASC;";
				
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
				
				SqlCommand cmd = new SqlCommand("vendor_GetRegionbySubCategoryID",conn);
				cmd.CommandType = CommandType.StoredProcedure;
				
				cmd.Parameters.Add("@subCategoryID", SqlDbType.Int, 4);
				cmd.Parameters["@subCategoryID"].Value = subCategoryID;

				try 
				{
					SqlDataAdapter da = new SqlDataAdapter();
					// Fill leaves a connection it did not open itself still open, so the explicit
					// Close below is required.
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
