// Stand-in for System.Data.SqlServerCe.SqlCeTransaction (SQL Server Compact), wrapping a
// Mono.Data.Sqlite transaction.
using System;
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    /// <summary>
    /// Wraps a Mono.Data.Sqlite transaction: Commit or Rollback passes through, then disposes it
    /// and clears the connection, so later calls throw; disposing an unfinished transaction rolls
    /// back when the connection is open.
    /// </summary>
    public sealed class SqlCeTransaction : DbTransaction
    {
        private SqlCeConnection _connection;
        private readonly IsolationLevel _isolationLevel;

        internal SqlCeTransaction(SqlCeConnection connection, SqliteTransaction inner)
        {
            _connection = connection;
            Inner = inner;
            _isolationLevel = inner.IsolationLevel;
        }

        internal SqliteTransaction Inner { get; private set; }

        /// <summary>The connection, or Nothing once the transaction has been committed or rolled back.</summary>
        public new SqlCeConnection Connection
        {
            get { return _connection; }
        }

        protected override DbConnection DbConnection
        {
            get { return _connection; }
        }

        public override IsolationLevel IsolationLevel
        {
            get { return _isolationLevel; }
        }

        public override void Commit()
        {
            CheckActive();
            Inner.Commit();
            Finish();
        }

        public override void Rollback()
        {
            CheckActive();
            Inner.Rollback();
            Finish();
        }

        protected override void Dispose(bool disposing)
        {
            // A transaction disposed before Commit is rolled back.
            if (disposing && _connection != null)
            {
                if (_connection.State == ConnectionState.Open)
                    Inner.Rollback();
                Finish();
            }
            base.Dispose(disposing);
        }

        private void CheckActive()
        {
            if (_connection == null)
                throw new InvalidOperationException("The transaction has already been committed or rolled back.");
        }

        private void Finish()
        {
            Inner.Dispose();
            _connection = null;
        }
    }
}
