// Stand-in for System.Data.SqlServerCe.SqlCeEngine (SQL Server Compact): Compact and Shrink of the
// SQLite database behind a SQL Compact connection string, done with SQLite's VACUUM.
using System;
using System.Data;
using System.IO;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeEngine : IDisposable
    {
        public SqlCeEngine() { }

        public SqlCeEngine(string connectionString)
        {
            LocalConnectionString = connectionString;
        }

        public string LocalConnectionString { get; set; }

        /// <summary>Compacts the database in place when destinationConnectionString is Nothing or
        /// empty; otherwise writes a compacted copy to the destination's Data Source, which must not
        /// exist yet.</summary>
        public void Compact(string destinationConnectionString)
        {
            string destination = SqlCeConnection.ReadDataSource(destinationConnectionString);
            if (destination.Length == 0)
            {
                Vacuum("VACUUM", null);
                return;
            }
            string path = SqlCeConnection.ResolvePath(destination);
            if (File.Exists(path))
                throw new SqlCeException("The destination database '" + path + "' already exists.");
            Directory.CreateDirectory(Path.GetDirectoryName(path));
            Vacuum("VACUUM INTO @path", path);
        }

        /// <summary>Gives the database's free pages back to the file system.</summary>
        public void Shrink()
        {
            Vacuum("VACUUM", null);
        }

        public void Dispose() { }

        private void Vacuum(string sql, string path)
        {
            if (string.IsNullOrEmpty(LocalConnectionString))
                throw new InvalidOperationException("The engine has no LocalConnectionString.");
            using (var conn = new SqlCeConnection(LocalConnectionString))
            {
                conn.Open();
                using (SqlCeCommand cmd = conn.CreateCommand())
                {
                    cmd.CommandText = sql;
                    if (path != null) cmd.Parameters.AddWithValue("@path", path);
                    cmd.ExecuteNonQuery();
                }
            }
        }
    }
}
