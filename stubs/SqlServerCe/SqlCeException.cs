// Stand-in for System.Data.SqlServerCe.SqlCeException (SQL Server Compact): the error that the
// SQLite-backed stand-in raises, with SQLite's own exception as InnerException where there is one.
using System;
using System.Data.Common;

namespace System.Data.SqlServerCe
{
    [Serializable]
    public sealed class SqlCeException : DbException
    {
        public SqlCeException(string message) : base(message) { }

        public SqlCeException(string message, Exception innerException) : base(message, innerException) { }
    }
}
