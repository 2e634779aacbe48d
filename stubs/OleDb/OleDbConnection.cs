// Stand-in for System.Data.OleDb, which Mono does not implement: CheckMain compiles it in place of
// the real one when not on Windows. The connection opens the Data Source of its connection string
// (|DataDirectory| is the program's folder) as a SQLite database through Mono.Data.Sqlite, and
// creates a missing file from Checkprint.sql, the schema shipped beside the program.
using System.Data.Common;
using System.IO;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    public class OleDbConnection
    {
        internal readonly SqliteConnection Sqlite;
        private readonly string _File;

        public OleDbConnection(string connectionString)
        {
            DbConnectionStringBuilder builder = new DbConnectionStringBuilder();
            builder.ConnectionString = connectionString;
            _File = builder["Data Source"].ToString().Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory).Replace('\\', '/');
            Sqlite = new SqliteConnection("Data Source=" + _File);
        }

        public ConnectionState State
        {
            get { return Sqlite.State; }
        }

        public void Open()
        {
            bool isNew = !File.Exists(_File);
            Sqlite.Open();
            if (isNew)
            {
                using (SqliteCommand schema = new SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Checkprint.sql")), Sqlite))
                {
                    schema.ExecuteNonQuery();
                }
            }
        }
    }
}
