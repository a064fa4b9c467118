// Stand-in for System.Data.OleDb (Mono's OleDb is not implemented, and the machine's Access/Jet provider can't be
// had). Only the members that the Cubagem library calls; the work is handed to SQLite through Mono.Data.Sqlite.
// Compiled into the library where the build is not on Windows, so the types are internal.
using System.Globalization;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    internal sealed class OleDbConnection : IDisposable
    {
        internal readonly SqliteConnection Sqlite = new SqliteConnection();

        public string ConnectionString { get; set; }

        public ConnectionState State { get { return Sqlite.State; } }

        // Opens the file named by Data Source; the other keys (Provider, Mode) are not used here.
        public void Open()
        {
            string arquivo = null;
            foreach (string par in ConnectionString.Split(';'))
            {
                string[] chaveValor = par.Split(new[] { '=' }, 2);
                if (chaveValor.Length == 2 && chaveValor[0].Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase))
                    arquivo = chaveValor[1].Trim();
            }
            Sqlite.ConnectionString = new SqliteConnectionStringBuilder { DataSource = arquivo, FailIfMissing = true }.ConnectionString;
            Sqlite.Open();
        }

        public void Close() { Sqlite.Close(); }

        public OleDbCommand CreateCommand() { return new OleDbCommand(this); }

        public void Dispose() { Sqlite.Dispose(); }

        // Jet's date literal #MM/dd/yyyy H:mm:ss# becomes the text 'yyyy-MM-dd HH:mm:ss' that SQLite compares.
        internal SqliteCommand Comando(string sql)
        {
            sql = Regex.Replace(sql, @"#([^#]+)#", m => "'" + DateTime.ParseExact(m.Groups[1].Value, "MM/dd/yyyy H:mm:ss",
                CultureInfo.InvariantCulture).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'");
            return new SqliteCommand(sql, Sqlite);
        }
    }

    internal sealed class OleDbCommand : IDisposable
    {
        private readonly OleDbConnection con;

        internal OleDbCommand(OleDbConnection con) { this.con = con; }

        public string CommandText { get; set; }

        public int ExecuteNonQuery()
        {
            using (SqliteCommand cmd = con.Comando(CommandText)) { return cmd.ExecuteNonQuery(); }
        }

        public void Dispose() { }
    }

    internal sealed class OleDbDataAdapter : IDisposable
    {
        private readonly SqliteDataAdapter adapter;

        public OleDbDataAdapter(string selectCommandText, OleDbConnection con)
        {
            adapter = new SqliteDataAdapter(con.Comando(selectCommandText));
        }

        public int Fill(DataTable dataTable) { return adapter.Fill(dataTable); }

        public void Dispose()
        {
            adapter.SelectCommand.Dispose();
            adapter.Dispose();
        }
    }
}
