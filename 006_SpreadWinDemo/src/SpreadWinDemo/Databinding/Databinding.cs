/*
 * Reads tables of the Northwind-shaped sample data that part 001 ships as a SQL script
 * (Data/Northwind.sql beside the program): the script is loaded into an in-memory SQLite
 * database and the named table comes back as a DataTable.
 */
using System;
using System.Data;
using System.IO;
using Mono.Data.Sqlite;

namespace SpreadWinDemo.Databinding
{
    public static class Databinding
    {
        private static readonly string ScriptPath = Path.Combine(Path.GetDirectoryName(typeof(Databinding).Assembly.Location), Path.Combine("Data", "Northwind.sql"));

        public static DataTable GetNWINDData(string tableName)
        {
            using (SqliteConnection connection = new SqliteConnection("Data Source=:memory:"))
            {
                connection.Open();
                using (SqliteCommand load = new SqliteCommand(File.ReadAllText(ScriptPath), connection))
                {
                    load.ExecuteNonQuery();
                }
                // A table name can't be a parameter: it is looked up among the script's tables first.
                string name;
                using (SqliteCommand find = new SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name = @name COLLATE NOCASE", connection))
                {
                    find.Parameters.AddWithValue("@name", tableName);
                    name = find.ExecuteScalar() as string;
                }
                if (name == null)
                    throw new ArgumentException("No table " + tableName + " in " + ScriptPath, "tableName");
                DataTable table = new DataTable(name);
                using (SqliteDataAdapter adapter = new SqliteDataAdapter("SELECT * FROM \"" + name + "\"", connection))
                {
                    adapter.Fill(table);
                }
                return table;
            }
        }
    }
}
