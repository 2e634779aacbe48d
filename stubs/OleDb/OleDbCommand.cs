// Stand-in for System.Data.OleDb, which Mono does not implement: CheckMain compiles it in place of
// the real one when not on Windows. A command hands its SQL to SQLite. As Jet does, it binds the
// parameters by position, whatever the names of the @name and ? marks, and gives whole numbers back
// as Int32, Jet's Long.
using System.Collections.Generic;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    public class OleDbCommand
    {
        private readonly OleDbParameterCollection _Parameters = new OleDbParameterCollection();

        public OleDbCommand(string cmdText, OleDbConnection connection)
        {
            CommandText = cmdText;
            Connection = connection;
        }

        public string CommandText { get; set; }
        public OleDbConnection Connection { get; set; }
        public OleDbParameterCollection Parameters
        {
            get { return _Parameters; }
        }

        public int ExecuteNonQuery()
        {
            using (SqliteCommand command = ToSqlite())
            {
                return command.ExecuteNonQuery();
            }
        }

        public object ExecuteScalar()
        {
            using (SqliteCommand command = ToSqlite())
            {
                object value = command.ExecuteScalar();
                return value is long ? Convert.ToInt32(value) : value;
            }
        }

        /// <summary>
        /// Numbers the marks outside quotes and brackets in their order, each bound to the value
        /// added at the same position.
        /// </summary>
        internal SqliteCommand ToSqlite()
        {
            int position = 0;
            // Jet's @@IDENTITY, the last number it gave out on this connection, is SQLite's
            // last_insert_rowid().
            string text = Regex.Replace(CommandText.Replace("@@IDENTITY", "last_insert_rowid()"), @"'[^']*'|\[[^\]]*\]|@\w+|\?", mark =>
                mark.Value[0] == '@' || mark.Value == "?" ? "@p" + position++ : mark.Value);
            SqliteCommand command = new SqliteCommand(text, Connection.Sqlite);
            for (int i = 0; i < position; i++)
            {
                command.Parameters.AddWithValue("@p" + i, _Parameters[i]);
            }
            return command;
        }
    }

    public class OleDbParameterCollection : List<object>
    {
        public void AddWithValue(string parameterName, object value)
        {
            Add(value);
        }
    }
}
