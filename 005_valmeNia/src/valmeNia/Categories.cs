using System;
using System.Data;
using System.Data.OleDb;
using System.Data.SqlClient;

namespace valmeNia
{
	public class Categories : bizObj
	{
		private string strSql = "";
		private string connectionString = "";

		private Categories(string ServerPath)
		{
			connectionString = ServerPath;
		}

		private DataTable GetMainCategories()
		{
			DataSet ds = new DataSet();

			if (DatabaseToUse() == DBType.Access)
			{
				strSql = "Select MainCategoryID, MainCategoryDesc from MainCategory";
				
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
				SqlCommand myCommand = new SqlCommand("cat_GetMainCategories", myConnection);
				myCommand.CommandType = CommandType.StoredProcedure;
				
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

		private DataTable GetSubCategories(int categoryID)
		{
			// Create Instance of DataSet 
			DataSet ds = new DataSet();

			if (DatabaseToUse() == DBType.Access)
			{
				strSql = "Select SubCategoryID, SubCategoryDesc, Notes from SubCategory where MainCategoryID = " + categoryID;
				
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
				SqlCommand myCommand = new SqlCommand("cat_GetSubCategories", myConnection);
				myCommand.CommandType = CommandType.StoredProcedure;
				myCommand.Parameters.Add("@categoryID", SqlDbType.Int, 4);
				myCommand.Parameters["@categoryID"].Value = categoryID;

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
	}
}
