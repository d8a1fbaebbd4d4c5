// Stand-in for ADODB.Connection (COM) handing the work to MySqlConnector. It reads the code's own
// ODBC string (DRIVER=...;SERVER=...;UID=...;PWD=...;DATABASE=...) and behaves as the MySQL ODBC
// driver does for these callers: TINYINT comes back as a number, zero dates do not throw, user
// variables pass, no TLS. Statements on one connection run one at a time, as ODBC serialises them.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using MySqlConnector;

namespace ADODB
{
    public class Connection
    {
        private MySqlConnection link;
        private readonly object gate = new object();

        public string ConnectionString { get; set; } = "";
        public CursorLocationEnum CursorLocation { get; set; }

        public int State => link != null && link.State == System.Data.ConnectionState.Open
            ? (int)ObjectStateEnum.adStateOpen : (int)ObjectStateEnum.adStateClosed;

        public void Open()
        {
            if (link != null) throw new InvalidOperationException("ADODB: the connection is already open");
            var b = new MySqlConnectionStringBuilder
            {
                SslMode = MySqlSslMode.None,
                AllowUserVariables = true,
                ConvertZeroDateTime = true,
                TreatTinyAsBoolean = false,
                GuidFormat = MySqlGuidFormat.None,
            };
            foreach (string part in ConnectionString.Split(';'))
            {
                int eq = part.IndexOf('=');
                if (eq < 0) continue;
                string value = part.Substring(eq + 1).Trim();
                switch (part.Substring(0, eq).Trim().ToUpperInvariant())
                {
                    case "SERVER": b.Server = value; break;
                    case "UID": b.UserID = value; break;
                    case "PWD": b.Password = value; break;
                    case "DATABASE": b.Database = value; break;
                }
            }
            var opened = new MySqlConnection(b.ConnectionString);
            opened.Open();
            link = opened;
        }

        public void Close()
        {
            if (link == null) throw Recordset.Closed();
            link.Dispose();
            link = null;
        }

        public Recordset Execute(string CommandText, [Optional] ref object RecordsAffected, int Options = -1)
        {
            var rs = new Recordset();
            RecordsAffected = Run(CommandText, null, rs);
            return rs;
        }

        // Runs one statement; a result set is loaded whole into the recordset (a client cursor),
        // anything else leaves it closed. '?' placeholders take the values in order.
        internal int Run(string sql, List<Parameter> values, Recordset into)
        {
            if (link == null) throw Recordset.Closed();
            lock (gate)
            {
                using (var cmd = new MySqlCommand(sql, link))
                {
                    if (values != null)
                        foreach (Parameter p in values) cmd.Parameters.Add(new MySqlParameter { Value = p.Value ?? "" });
                    using (MySqlDataReader reader = cmd.ExecuteReader())
                    {
                        if (reader.FieldCount > 0) into.Load(reader);
                        while (reader.NextResult()) { }
                        return reader.RecordsAffected;
                    }
                }
            }
        }
    }

    public class ConnectionClass : Connection { }
}
