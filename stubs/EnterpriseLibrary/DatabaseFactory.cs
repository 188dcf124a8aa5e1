// Stand-in for Enterprise Library Data Access Application Block: DatabaseFactory and the
// <dataConfiguration defaultDatabase="..."/> section. A database is built from the
// <connectionStrings> entry of the application's configuration file: providerName
// System.Data.SqlClient gives a SqlDatabase, System.Data.OracleClient an OracleDatabase, and any
// other registered ADO.NET provider (for example Npgsql) a GenericDatabase.
using System.Configuration;
using System.Data.Common;
using Microsoft.Practices.EnterpriseLibrary.Data.Oracle;
using Microsoft.Practices.EnterpriseLibrary.Data.Sql;

namespace Microsoft.Practices.EnterpriseLibrary.Data
{
    public static class DatabaseFactory
    {
        public static Database CreateDatabase()
        {
            Configuration.DatabaseSettings settings = ConfigurationManager.GetSection(Configuration.DatabaseSettings.SectionName) as Configuration.DatabaseSettings;
            if (settings == null || string.IsNullOrEmpty(settings.DefaultDatabase))
                throw new ConfigurationErrorsException("No default database: the section '" + Configuration.DatabaseSettings.SectionName + "' with 'defaultDatabase' is missing.");
            return CreateDatabase(settings.DefaultDatabase);
        }

        public static Database CreateDatabase(string name)
        {
            ConnectionStringSettings settings = ConfigurationManager.ConnectionStrings[name];
            if (settings == null)
                throw new ConfigurationErrorsException("The connection string '" + name + "' is not in the configuration file.");
            switch (settings.ProviderName)
            {
                case "System.Data.SqlClient":
                case "":
                    return new SqlDatabase(settings.ConnectionString);
                case "System.Data.OracleClient":
                    return new OracleDatabase(settings.ConnectionString);
                default:
                    return new GenericDatabase(settings.ConnectionString, DbProviderFactories.GetFactory(settings.ProviderName));
            }
        }
    }
}

namespace Microsoft.Practices.EnterpriseLibrary.Data.Configuration
{
    public class DatabaseSettings : ConfigurationSection
    {
        public const string SectionName = "dataConfiguration";

        [ConfigurationProperty("defaultDatabase", IsRequired = false)]
        public string DefaultDatabase
        {
            get { return (string)this["defaultDatabase"]; }
            set { this["defaultDatabase"] = value; }
        }
    }
}
