// Stand-in for an outside library (the Jet OLE DB engine behind System.Data.OleDb) that can't be had: the connection.
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    /// <summary>
    /// A connection to an Access database file, kept here as a SQLite database under the same name. A database file
    /// that does not exist yet is made from the SQL script of the same name ending in ".sql" beside it, when there is
    /// one.
    /// </summary>
    public class OleDbConnection : IDisposable
    {
        readonly string dataSource;
        SqliteConnection sqlite;

        static OleDbConnection() { SqliteFunction.RegisterFunction(typeof(JetDateText)); }

        public OleDbConnection(string connectionString)
        {
            var m = Regex.Match(connectionString ?? "", @"Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase);
            dataSource = m.Success ? m.Groups[1].Value.Trim().Trim('"') : "";
        }

        public ConnectionState State { get { return sqlite == null ? ConnectionState.Closed : ConnectionState.Open; } }

        public void Open()
        {
            if (sqlite != null) return;
            if (!File.Exists(dataSource))
            {
                var script = Path.ChangeExtension(dataSource, ".sql");
                if (!File.Exists(script)) throw new OleDbException("Could not find file '" + dataSource + "'.");
                CreateFromScript(script);
            }
            sqlite = new SqliteConnection("Data Source=" + dataSource + ";Version=3");
            sqlite.Open();
        }

        void CreateFromScript(string script)
        {
            var temp = dataSource + ".new";
            if (File.Exists(temp)) File.Delete(temp);
            using (var c = new SqliteConnection("Data Source=" + temp + ";Version=3"))
            {
                c.Open();
                using (var cmd = c.CreateCommand())
                {
                    cmd.CommandText = File.ReadAllText(script);
                    cmd.ExecuteNonQuery();
                }
            }
            File.Move(temp, dataSource);
        }

        public void Close()
        {
            if (sqlite == null) return;
            sqlite.Dispose();
            sqlite = null;
        }

        public void Dispose() { Close(); }

        internal SqliteConnection Sqlite { get { return sqlite; } }

        Dictionary<string, string> columnTypes;

        /// <summary>The declared type of each column name (upper case; a name used in several tables gives its last one).</summary>
        internal Dictionary<string, string> ColumnTypes
        {
            get
            {
                if (columnTypes != null) return columnTypes;
                var set = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
                using (var cmd = sqlite.CreateCommand())
                {
                    cmd.CommandText = "SELECT c.name, c.type FROM sqlite_master t, pragma_table_info(t.name) c WHERE t.type = 'table'";
                    using (var r = cmd.ExecuteReader())
                        while (r.Read())
                            set[Convert.ToString(r["name"])] = Convert.ToString(r["type"]).ToUpperInvariant();
                }
                return columnTypes = set;
            }
        }
    }

    /// <summary>An error the database engine reports.</summary>
    public class OleDbException : Exception
    {
        public OleDbException(string message) : base(message) { }
    }
}
