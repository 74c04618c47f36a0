// Data access helper the pages and the web service call (written from its callers): opens a
// SqlConnection from a connection string and fills a DataTable from a prepared command.
using System;
using System.Data;
using System.Data.SqlClient;

namespace Utility
{
    public class SqlDB : IDisposable
    {
        private SqlConnection conn;

        public SqlDB(string connectionString)
        {
            conn = new SqlConnection(connectionString);
        }

        public DataTable getDataTableWithCmd(ref SqlCommand cmd)
        {
            cmd.Connection = conn;
            DataTable dt = new DataTable();
            using (SqlDataAdapter da = new SqlDataAdapter(cmd))
            {
                da.Fill(dt);
            }
            return dt;
        }

        public void Dispose()
        {
            conn.Dispose();
        }
    }
}
