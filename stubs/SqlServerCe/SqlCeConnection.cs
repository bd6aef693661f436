// Stand-in for System.Data.SqlServerCe.SqlCeConnection (SQL Server Compact), handing on to an
// SQLite database through Mono.Data.Sqlite. A database file that does not exist is created on
// Open from the schema script of the same base name (X.sdf -> X.sql).
using System;
using System.Data;
using System.Data.Common;
using System.IO;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeConnection : DbConnection
    {
        private string _connectionString = "";
        private SqliteConnection _inner;

        public SqlCeConnection() { }

        public SqlCeConnection(string connectionString)
        {
            ConnectionString = connectionString;
        }

        public override string ConnectionString
        {
            get { return _connectionString; }
            set
            {
                if (State != ConnectionState.Closed)
                    throw new InvalidOperationException("The connection string cannot be changed while the connection is open.");
                _connectionString = value ?? "";
            }
        }

        /// <summary>The Data Source value as written in the connection string.</summary>
        public override string DataSource
        {
            get { return ReadDataSource(_connectionString); }
        }

        /// <summary>The full path of the database file.</summary>
        public override string Database
        {
            get
            {
                string source = DataSource;
                return source.Length == 0 ? "" : ResolvePath(source);
            }
        }

        public override string ServerVersion
        {
            get
            {
                if (_inner == null || _inner.State != ConnectionState.Open)
                    throw new InvalidOperationException("The connection is not open.");
                // Gives SQLite's version with a prefix, where SQL Server Compact reports its own
                // engine version.
                return "SQLite " + _inner.ServerVersion;
            }
        }

        public override ConnectionState State
        {
            get { return _inner == null ? ConnectionState.Closed : _inner.State; }
        }

        internal SqliteConnection Inner
        {
            get
            {
                if (State != ConnectionState.Open)
                    throw new InvalidOperationException("The connection is not open.");
                return _inner;
            }
        }

        public override void Open()
        {
            if (State == ConnectionState.Open)
                throw new InvalidOperationException("The connection is already open.");
            string source = DataSource;
            if (source.Length == 0)
                throw new InvalidOperationException("The connection string has no Data Source.");
            string path = ResolvePath(source);
            // A missing database file is created here from its .sql schema script. SQL Server
            // Compact's Open instead fails on a missing file and leaves creation to
            // SqlCeEngine.CreateDatabase.
            if (!File.Exists(path))
                CreateFromScript(path);
            // Only the file path reaches SQLite, so other connection string settings such as
            // Password are ignored here. SQL Server Compact uses Password to open an encrypted
            // database.
            var conn = new SqliteConnection(SqliteConnectionString(path));
            try
            {
                conn.Open();
            }
            catch (SqliteException ex)
            {
                conn.Dispose();
                throw new SqlCeException("Cannot open the database '" + path + "': " + ex.Message, ex);
            }
            _inner = conn;
            OnStateChange(new StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open));
        }

        public override void Close()
        {
            if (_inner == null) return;
            ConnectionState before = _inner.State;
            _inner.Dispose();
            _inner = null;
            if (before == ConnectionState.Open)
                OnStateChange(new StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed));
        }

        public new SqlCeTransaction BeginTransaction()
        {
            return (SqlCeTransaction)BeginDbTransaction(IsolationLevel.Unspecified);
        }

        public new SqlCeTransaction BeginTransaction(IsolationLevel isolationLevel)
        {
            return (SqlCeTransaction)BeginDbTransaction(isolationLevel);
        }

        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel)
        {
            // SQLite transactions are serializable whatever level is asked for.
            return new SqlCeTransaction(this, Inner.BeginTransaction());
        }

        public new SqlCeCommand CreateCommand()
        {
            return new SqlCeCommand { Connection = this };
        }

        protected override DbCommand CreateDbCommand()
        {
            return CreateCommand();
        }

        public override void ChangeDatabase(string databaseName)
        {
            throw new NotSupportedException("SQL Server Compact connections cannot change database.");
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) Close();
            base.Dispose(disposing);
        }

        // ---- helpers shared with SqlCeEngine ----

        internal static string ReadDataSource(string connectionString)
        {
            if (string.IsNullOrEmpty(connectionString)) return "";
            var builder = new DbConnectionStringBuilder();
            builder.ConnectionString = connectionString;
            foreach (string key in new[] { "Data Source", "DataSource", "Initial Catalog", "File Name" })
            {
                object value;
                if (builder.TryGetValue(key, out value) && value != null && value.ToString().Trim().Length > 0)
                    return value.ToString().Trim();
            }
            return "";
        }

        /// <summary>Turns a Data Source value into a full file path: |DataDirectory| is the
        /// AppDomain's "DataDirectory" when set, else the program's folder; backslashes are
        /// path separators.</summary>
        internal static string ResolvePath(string source)
        {
            const string token = "|DataDirectory|";
            string path = source;
            if (path.StartsWith(token, StringComparison.OrdinalIgnoreCase))
            {
                string dataDirectory = AppDomain.CurrentDomain.GetData("DataDirectory") as string;
                if (string.IsNullOrEmpty(dataDirectory))
                    dataDirectory = AppDomain.CurrentDomain.BaseDirectory;
                string rest = path.Substring(token.Length).Replace('\\', Path.DirectorySeparatorChar)
                                  .TrimStart(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar);
                path = Path.Combine(dataDirectory, rest);
            }
            path = path.Replace('\\', Path.DirectorySeparatorChar);
            return Path.GetFullPath(path);
        }

        internal static string SqliteConnectionString(string path)
        {
            return "Data Source=" + path + ";Version=3";
        }

        /// <summary>Creates the database file from the schema script of the same base name,
        /// looked up beside the file and then in the program's folder.</summary>
        private static void CreateFromScript(string path)
        {
            string scriptName = Path.GetFileNameWithoutExtension(path) + ".sql";
            string besideDatabase = Path.Combine(Path.GetDirectoryName(path), scriptName);
            string inProgramFolder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, scriptName);
            string script = File.Exists(besideDatabase) ? besideDatabase
                          : File.Exists(inProgramFolder) ? inProgramFolder : null;
            if (script == null)
                throw new SqlCeException("The database file '" + path + "' does not exist and its schema script '"
                    + scriptName + "' was found neither in '" + Path.GetDirectoryName(besideDatabase)
                    + "' nor in '" + Path.GetDirectoryName(inProgramFolder) + "'.");

            string sql = File.ReadAllText(script);
            Directory.CreateDirectory(Path.GetDirectoryName(path));
            try
            {
                using (var conn = new SqliteConnection(SqliteConnectionString(path)))
                {
                    conn.Open();
                    using (var tx = conn.BeginTransaction())
                    using (var cmd = conn.CreateCommand())
                    {
                        cmd.Transaction = tx;
                        cmd.CommandText = sql; // Mono.Data.Sqlite runs every statement of the text
                        cmd.ExecuteNonQuery();
                        tx.Commit();
                    }
                }
            }
            catch (Exception ex)
            {
                try { File.Delete(path); } catch (IOException) { } catch (UnauthorizedAccessException) { }
                throw new SqlCeException("Creating the database '" + path + "' from '" + script + "' failed: " + ex.Message.Replace("\r", "").Replace('\n', ' '), ex);
            }
        }
    }
}
