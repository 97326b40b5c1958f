// Stand-in for an outside library (the Jet OLE DB engine behind System.Data.OleDb) that can't be had: the data adapter.
using System;
using System.Data;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    /// <summary>Runs its command (any statement) and puts the rows it yields, if any, into a DataSet.</summary>
    public class OleDbDataAdapter : IDisposable
    {
        public OleDbDataAdapter(OleDbCommand selectCommand) { SelectCommand = selectCommand; }
        public OleDbDataAdapter(string selectCommandText, OleDbConnection connection) : this(new OleDbCommand(selectCommandText, connection)) { }

        public OleDbCommand SelectCommand { get; set; }

        /// <summary>Opens the connection when it is closed (and closes it again); a statement that yields no row set adds no table. Whole numbers come back as Int32, as Jet's Long.</summary>
        public int Fill(DataSet dataSet)
        {
            var connection = SelectCommand.Connection;
            bool opened = connection.State == ConnectionState.Closed;
            if (opened) connection.Open();
            try
            {
                var table = new DataTable("Table" + (dataSet.Tables.Count == 0 ? "" : dataSet.Tables.Count.ToString()));
                using (var cmd = SelectCommand.Prepare())
                using (var reader = cmd.ExecuteReader())
                {
                    if (reader.FieldCount == 0) return 0;
                    var rows = new System.Collections.Generic.List<object[]>();
                    while (reader.Read())
                    {
                        var values = new object[reader.FieldCount];
                        for (int i = 0; i < values.Length; i++)
                        {
                            values[i] = reader.IsDBNull(i) ? DBNull.Value : reader.GetValue(i);
                            if (values[i] is long) values[i] = checked((int)(long)values[i]);
                        }
                        rows.Add(values);
                    }
                    for (int i = 0; i < reader.FieldCount; i++)
                    {
                        Type type = reader.GetFieldType(i) ?? typeof(object);
                        if (type == typeof(long)) type = typeof(int);
                        foreach (var values in rows)
                            if (!(values[i] is DBNull) && values[i].GetType() != type) { type = typeof(object); break; }
                        string name = reader.GetName(i);
                        for (int k = 1; table.Columns.Contains(name); k++) name = reader.GetName(i) + k;
                        table.Columns.Add(name, type);
                    }
                    foreach (var values in rows) table.Rows.Add(values);
                }
                table.AcceptChanges();
                dataSet.Tables.Add(table);
                return table.Rows.Count;
            }
            finally
            {
                if (opened) connection.Close();
            }
        }

        public void Dispose() { }
    }
}
