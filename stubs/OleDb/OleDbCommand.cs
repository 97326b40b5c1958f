// Stand-in for an outside library (the Jet OLE DB engine behind System.Data.OleDb) that can't be had: commands, parameters and Access SQL.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    public enum OleDbType { Empty = 0, SmallInt = 2, Integer = 3, Single = 4, Double = 5, Currency = 6, Date = 7, Boolean = 11, VarChar = 200, VarWChar = 202 }

    /// <summary>A value bound to a '?' of a statement; parameters bind by position, their names are ignored.</summary>
    public class OleDbParameter
    {
        public OleDbParameter(string name, object value) { Value = value; }
        public OleDbParameter(string name, OleDbType type) { }
        public object Value { get; set; }
    }

    public class OleDbParameterCollection : List<OleDbParameter>
    {
        public new OleDbParameter Add(OleDbParameter p) { base.Add(p); return p; }
        public OleDbParameter Add(string name, OleDbType type) { return Add(new OleDbParameter(name, type)); }
        public OleDbParameter AddWithValue(string name, object value) { return Add(new OleDbParameter(name, value)); }
    }

    /// <summary>A statement in Access SQL, carried out by SQLite once translated (see AccessSql).</summary>
    public class OleDbCommand : IDisposable
    {
        public OleDbCommand() { Parameters = new OleDbParameterCollection(); }
        public OleDbCommand(string commandText) : this() { CommandText = commandText; }
        public OleDbCommand(string commandText, OleDbConnection connection) : this(commandText) { Connection = connection; }

        public string CommandText { get; set; }
        public OleDbConnection Connection { get; set; }
        public OleDbParameterCollection Parameters { get; private set; }

        /// <summary>The first column of the first row; whole numbers come back as Int32, as Jet's Long.</summary>
        public object ExecuteScalar()
        {
            using (var cmd = Prepare())
            {
                var v = cmd.ExecuteScalar();
                return v is long ? (object)checked((int)(long)v) : v ?? DBNull.Value;
            }
        }

        internal SqliteCommand Prepare()
        {
            if (Connection == null || Connection.Sqlite == null) throw new InvalidOperationException("The connection is not open.");
            var cmd = Connection.Sqlite.CreateCommand();
            List<string> columns;
            cmd.CommandText = AccessSql.DateLike(AccessSql.Translate(CommandText, out columns), Connection.ColumnTypes);
            for (int i = 0; i < Parameters.Count; i++)
            {
                string column = i < columns.Count ? columns[i] : null, type = null;
                if (column != null) Connection.ColumnTypes.TryGetValue(column, out type);
                cmd.Parameters.Add(new SqliteParameter("@p" + i, AccessSql.Bind(Parameters[i].Value, type ?? "")));
            }
            return cmd;
        }

        public void Dispose() { }
    }

    /// <summary>Turns Access SQL into SQLite SQL.</summary>
    internal static class AccessSql
    {
        internal const string DateFormat = "yyyy-MM-dd HH:mm:ss";

        /// <summary>
        /// Translates: "?" becomes @p0, @p1, … (and the column each is compared with or inserted into is given back),
        /// "TOP n" becomes "LIMIT n", "+" next to a text literal joins text ("||"), "@@IDENTITY" becomes the connection's
        /// last inserted row id. Brackets, LIKE with %, aliases
        /// and INNER JOIN are SQLite's too.
        /// </summary>
        public static string Translate(string sql, out List<string> columns)
        {
            columns = new List<string>();
            var insert = Regex.Match(sql, @"^\s*insert\s+into\s+\S+\s*\(([^)]*)\)\s*values", RegexOptions.IgnoreCase);
            var insertColumns = insert.Success ? insert.Groups[1].Value.Split(',') : null;
            var sb = new StringBuilder();
            int n = 0;
            for (int i = 0; i < sql.Length; i++)
            {
                char c = sql[i];
                if (c == '\'')
                {
                    int j = i + 1;
                    while (j < sql.Length && !(sql[j] == '\'' && (j + 1 >= sql.Length || sql[j + 1] != '\''))) j += sql[j] == '\'' ? 2 : 1;
                    sb.Append(sql, i, Math.Min(j + 1, sql.Length) - i);
                    i = j;
                    continue;
                }
                if (c == '?')
                {
                    string column = null;
                    if (insertColumns != null && i > insert.Length) column = n < insertColumns.Length ? insertColumns[n].Trim() : null;
                    else
                    {
                        var m = Regex.Match(sb.ToString(), @"([\w\]]+)\s*(=|<>|<=|>=|<|>|like|between)\s*$", RegexOptions.IgnoreCase);
                        if (m.Success) column = m.Groups[1].Value.Trim('[', ']');
                        if (column != null && column.Contains(".")) column = column.Substring(column.LastIndexOf('.') + 1);
                        var between = Regex.Match(sb.ToString(), @"([\w\].]+)\s+between\s+@p\d+\s+and\s*$", RegexOptions.IgnoreCase);
                        if (between.Success) { column = between.Groups[1].Value.Trim('[', ']'); if (column.Contains(".")) column = column.Substring(column.LastIndexOf('.') + 1); }
                    }
                    columns.Add(column);
                    sb.Append("@p").Append(n++);
                    continue;
                }
                if (c == '@' && string.Compare(sql, i, "@@IDENTITY", 0, 10, StringComparison.OrdinalIgnoreCase) == 0)
                {
                    sb.Append("last_insert_rowid()");
                    i += 9;
                    continue;
                }
                if (c == '+')
                {
                    string before = sb.ToString().TrimEnd(), after = sql.Substring(i + 1).TrimStart();
                    if (before.EndsWith("'") || after.StartsWith("'")) { sb.Append("||"); continue; }
                }
                sb.Append(c);
            }
            var text = sb.ToString();
            var top = Regex.Match(text, @"^(\s*select\s+(?:distinct\s+)?)top\s+(\d+)\s+", RegexOptions.IgnoreCase);
            if (top.Success)
            {
                text = top.Groups[1].Value + text.Substring(top.Length);
                text = Regex.Replace(text, @"\s*;?\s*$", "") + " LIMIT " + top.Groups[2].Value;
            }
            return text;
        }

        /// <summary>LIKE on a date column compares the date's text, as Jet gives it (see JetDateText).</summary>
        public static string DateLike(string sql, Dictionary<string, string> columnTypes)
        {
            return Regex.Replace(sql, @"([\w\]]+)(\s+like\s)", m =>
            {
                string type;
                return columnTypes.TryGetValue(m.Groups[1].Value.Trim('[', ']'), out type) && (type.Contains("DATE") || type.Contains("TIME"))
                    ? "jetdatetext(" + m.Groups[1].Value + ")" + m.Groups[2].Value : m.Value;
            }, RegexOptions.IgnoreCase);
        }

        /// <summary>
        /// A parameter value as Jet stores it in a column of the given declared type: dates in one sortable text form
        /// (text bound to a date column is read as a date first), currency to four decimals.
        /// </summary>
        public static object Bind(object value, string columnType)
        {
            if (value is DateTime) return ((DateTime)value).ToString(DateFormat, CultureInfo.InvariantCulture);
            var s = value as string;
            DateTime d;
            if ((columnType.Contains("DATE") || columnType.Contains("TIME")) && s != null && DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, out d))
                return d.ToString(DateFormat, CultureInfo.InvariantCulture);
            if ((columnType == "CURRENCY" || columnType == "MONEY") && (value is double || value is decimal || value is float))
                return Math.Round(Convert.ToDecimal(value), 4, MidpointRounding.AwayFromZero);
            return value ?? DBNull.Value;
        }
    }

    /// <summary>A date's text as Jet gives it in the current culture: the short date, and the time unless it is midnight.</summary>
    [SqliteFunction(Name = "jetdatetext", Arguments = 1, FuncType = FunctionType.Scalar)]
    internal class JetDateText : SqliteFunction
    {
        public override object Invoke(object[] args)
        {
            DateTime d;
            if (!DateTime.TryParseExact(Convert.ToString(args[0], CultureInfo.InvariantCulture), AccessSql.DateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, out d))
                return args[0];
            return d.ToString(d.TimeOfDay == TimeSpan.Zero ? "d" : "G", CultureInfo.CurrentCulture);
        }
    }
}
