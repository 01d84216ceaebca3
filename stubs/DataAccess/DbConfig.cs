// Stand-in for the maker's framework (Bridator.Framework.Base.Serv_DefBase.DbConfig): not the real library,
// only the members that the 740 parts call. The database is MariaDB, reached through MySqlConnector.
namespace Bridator.Framework.Base.Serv_DefBase
{
    /// <summary>Where the archive databases are and how to reach them.</summary>
    public class DbConfig
    {
        public enum enSupportedSql { SqlServer, MySql, Oracle, Access }

        /// <summary>The configuration the data access classes connect with; set by whoever initializes it.</summary>
        public static DbConfig Current { get; set; }

        public enSupportedSql TipoSql { get; set; } = enSupportedSql.MySql;
        /// <summary>True when every table lives in the one database NomeDbUnico.</summary>
        public bool DbUnico { get; set; }
        public string NomeDbUnico { get; set; } = "";

        public string Server { get; set; } = "localhost";
        public int Port { get; set; } = 3306;
        public string User { get; set; } = "root";
        public string Password { get; set; } = "";
    }
}
