// Stand-in for Enterprise Library Data Access Application Block: SqlDatabase and OracleDatabase,
// the Database types of SQL Server (System.Data.SqlClient) and Oracle (System.Data.OracleClient).
// Callers tell the two apart by the type name, so the names stay as they are.
using System.Data.OracleClient;
using System.Data.SqlClient;

namespace Microsoft.Practices.EnterpriseLibrary.Data.Sql
{
    public class SqlDatabase : Database
    {
        public SqlDatabase(string connectionString)
            : base(connectionString, SqlClientFactory.Instance)
        {
        }
    }
}

namespace Microsoft.Practices.EnterpriseLibrary.Data.Oracle
{
    public class OracleDatabase : Database
    {
        public OracleDatabase(string connectionString)
            : base(connectionString, OracleClientFactory.Instance)
        {
        }

        protected override char ParameterToken
        {
            get { return ':'; }
        }
    }
}
