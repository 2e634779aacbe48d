/*
 * Keeps one lazily created OLE DB connection that every caller shares, opens it on demand and
 * hands out commands bound to it. The database path comes from the registry and falls back to a
 * file in the data directory. Setting MDB stores a new path and drops the cached connection, so
 * the next OLEDBCN call builds one from the new string.
 */
using System;
using System.Data;
using System.Data.OleDb;

namespace CheckSettings
{
    public class Connection
    {
        public static OleDbConnection OLEDBCN()
        {
            try
            {
                // Built once, then reused until the MDB setter clears it.
                if (_OLEDBCN == null)
                {
                    _OLEDBCN = new OleDbConnection(Connection.ConnectionString);
                }

                // Reopens a connection that was closed since the last call, as well as a newly
                // built one.
                if(_OLEDBCN.State != ConnectionState.Open)
                {
                    _OLEDBCN.Open();
                }

                return _OLEDBCN;
            }
            catch(Exception err)
            {
                // If opening fails, the unopened connection, or null if construction threw, is
                // returned, so the error shows up when a command runs.
                return _OLEDBCN;
            }
        }
        public static OleDbCommand Cmd()
        {
            return new OleDbCommand("", OLEDBCN());
        }
        public static OleDbCommand Cmd(string text)
        {
            return new OleDbCommand(text, OLEDBCN());
        }
        /// <summary>
        /// The ID that the last insert on the shared connection gave its new row.
        /// </summary>
        public static int LastID()
        {
            // @@IDENTITY is tracked per connection, so this returns the last insert's ID because
            // Cmd binds every command to the one shared connection.
            return Convert.ToInt32(Cmd("Select @@IDENTITY").ExecuteScalar());
        }
        public static string ConnectionString
        {
            get
            {
                return @"Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + MDB;
            }
        }
        public static string MDB 
        {
            get
            {
                string path = CLSRegistry.Read("MDB");
                // A path of only whitespace counts as unset.
                if (path.Trim() == "")
                {
                    // ADO.NET replaces |DataDirectory| with the application's data directory when
                    // the connection opens.
                    return @"|DataDirectory|\Checkprint.mdb";
                }
                else
                {
                    return path;
                }
            }
            set
            {
                CLSRegistry.Write("MDB", value);
                // Clearing the cache makes the next OLEDBCN call connect using the new path.
                _OLEDBCN = null;
            }
        }
        private static OleDbConnection _OLEDBCN;
    }
}
