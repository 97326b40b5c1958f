/*
 * Base for the data classes: picks the database kind, reduces a filled DataSet to its first table
 * or first row (null when absent), and prepares values for pasting into Access SQL text.
 */
using System;
using System.Data;
using System.Data.OleDb;
using System.Data.SqlClient;

namespace valmeNia
{
	public class bizObj
	{
		public enum DBType
		{
			Access,
			SQL
		}

		public static DBType DatabaseToUse()
		{
			// Fixed to Access, so every subclass takes its OleDb branch.
			return DBType.Access;
		}

		public static DataTable GenerateDataTable(DataSet ds)
		{
			if (ds.Tables.Count > 0)
			{
				return ds.Tables[0];			
			}
			else
			{
				return null;
			}
		}

		public static DataRow GenerateDataRow(DataSet ds)
		{
			if (ds.Tables.Count > 0)
			{
				if (ds.Tables[0].Rows.Count > 0)
				{
					return ds.Tables[0].Rows[0];
				}
				else
				{
					return null;	
				}
			}
			else
			{
				return null;
			}
		}
		protected string correctstring(object str)
		{
			if ( object.ReferenceEquals(str,System.DBNull.Value) ) 
			{ str = " "; }
			if (str == "")	
			{  str = " "; }
			if (str == null)
			{ str = " ";}

			// Quotes are doubled and ends trimmed: " O'Neil " becomes "O''Neil"; null and DBNull
			// become " ", which trims to "".
			String tStr = ((string)str).Replace("'","''");
			tStr = tStr.Trim();
			return tStr;
		}

		protected double correctvalue(object str)
		{			
			double tStr = 0.0;
			if ( object.ReferenceEquals(str, System.DBNull.Value) )
			{ str = 0; }

			if (str == null)
			{ tStr = 0.0; }
			else
			{ tStr = Convert.ToDouble(str);}

			return tStr;
		}
	}
}
