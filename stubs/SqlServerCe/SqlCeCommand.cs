// Stand-in for System.Data.SqlServerCe.SqlCeCommand (SQL Server Compact). Each execution is handed
// on to a Mono.Data.Sqlite command on the connection's SQLite database. SQLite takes the
// [bracketed] names and @name parameters of SQL Compact's T-SQL as they are; @@IDENTITY is
// translated to last_insert_rowid().
using System;
using System.ComponentModel;
using System.Data;
using System.Data.Common;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeCommand : DbCommand, ICloneable
    {
        private static readonly Regex Identity = new Regex(@"@@IDENTITY\b", RegexOptions.IgnoreCase | RegexOptions.CultureInvariant);

        private readonly SqlCeParameterCollection _parameters = new SqlCeParameterCollection();
        private string _commandText = "";
        private CommandType _commandType = CommandType.Text;

        public SqlCeCommand() { }

        public SqlCeCommand(string commandText)
        {
            CommandText = commandText;
        }

        public SqlCeCommand(string commandText, SqlCeConnection connection)
        {
            CommandText = commandText;
            Connection = connection;
        }

        public override string CommandText
        {
            get { return _commandText; }
            set { _commandText = value ?? ""; }
        }

        public override int CommandTimeout { get; set; }

        public override CommandType CommandType
        {
            get { return _commandType; }
            set
            {
                if (value == CommandType.StoredProcedure)
                    throw new ArgumentException("SQL Server Compact does not support stored procedures.");
                _commandType = value;
            }
        }

        public new SqlCeConnection Connection { get; set; }

        protected override DbConnection DbConnection
        {
            get { return Connection; }
            set { Connection = (SqlCeConnection)value; }
        }

        public new SqlCeParameterCollection Parameters
        {
            get { return _parameters; }
        }

        protected override DbParameterCollection DbParameterCollection
        {
            get { return _parameters; }
        }

        public new SqlCeTransaction Transaction { get; set; }

        protected override DbTransaction DbTransaction
        {
            get { return Transaction; }
            set { Transaction = (SqlCeTransaction)value; }
        }

        [DefaultValue(true)]
        public override bool DesignTimeVisible { get; set; } = true;

        public override UpdateRowSource UpdatedRowSource { get; set; } = UpdateRowSource.Both;

        public new SqlCeParameter CreateParameter()
        {
            return new SqlCeParameter();
        }

        protected override DbParameter CreateDbParameter()
        {
            return CreateParameter();
        }

        public override void Cancel() { }

        /// <summary>
        /// Prepare does nothing in this stub, unlike SQL Server Compact, which prepares the command
        /// on the data source.
        /// </summary>
        public override void Prepare() { }

        public object Clone()
        {
            var copy = new SqlCeCommand(_commandText, Connection)
            {
                CommandType = _commandType,
                CommandTimeout = CommandTimeout,
                Transaction = Transaction,
                UpdatedRowSource = UpdatedRowSource,
            };
            foreach (SqlCeParameter p in _parameters)
                copy.Parameters.Add((SqlCeParameter)p.Clone());
            return copy;
        }

        public override int ExecuteNonQuery()
        {
            using (SqliteCommand cmd = Build())
            {
                try { return cmd.ExecuteNonQuery(); }
                catch (SqliteException ex) { throw Wrap(ex); }
            }
        }

        public override object ExecuteScalar()
        {
            using (SqliteCommand cmd = Build())
            {
                try { return cmd.ExecuteScalar(); }
                catch (SqliteException ex) { throw Wrap(ex); }
            }
        }

        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior)
        {
            // The SQLite reader keeps its command until the reader is closed.
            SqliteCommand cmd = Build();
            try { return cmd.ExecuteReader(behavior); }
            catch (SqliteException ex) { cmd.Dispose(); throw Wrap(ex); }
        }

        /// <summary>An SQLite command with this command's text, transaction and parameters.</summary>
        private SqliteCommand Build()
        {
            if (Connection == null)
                throw new InvalidOperationException("The command has no connection.");
            if (Connection.State != ConnectionState.Open)
                throw new InvalidOperationException("The command's connection is not open.");
            if (_commandText.Trim().Length == 0)
                throw new InvalidOperationException("The command text is empty.");

            // The text goes to SQLite, not to the SQL Server Compact engine. @@IDENTITY becomes
            // last_insert_rowid(). TableDirect, which SQL Server Compact uses to open the named
            // table directly, becomes a SELECT * on that name with any surrounding brackets
            // removed.
            string text = _commandType == CommandType.TableDirect
                ? "SELECT * FROM [" + _commandText.Trim().Trim('[', ']') + "]"
                : Identity.Replace(_commandText, "last_insert_rowid()");

            var cmd = new SqliteCommand(text, Connection.Inner);
            // A transaction that has been committed or rolled back no longer applies.
            if (Transaction != null && Transaction.Connection == Connection)
                cmd.Transaction = Transaction.Inner;
            foreach (SqlCeParameter p in _parameters)
            {
                if (p.Direction != ParameterDirection.Input && p.Direction != ParameterDirection.InputOutput)
                    continue;
                cmd.Parameters.Add(new SqliteParameter(p.NameForSqlite(), p.ValueForSqlite()));
            }
            return cmd;
        }

        /// <summary>
        /// Only SQLite's message is kept, with line breaks turned to spaces, whereas SQL Server
        /// Compact's SqlCeException also carries an Errors collection and native error numbers.
        /// </summary>
        private static SqlCeException Wrap(SqliteException ex)
        {
            return new SqlCeException(ex.Message.Replace("\r", "").Replace('\n', ' '), ex);
        }
    }
}
