// Stand-in for the maker's framework (Bridator.Framework.Base.Acda_AccessoBase): not the real library,
// the connection that its data access classes share, on MariaDB through MySqlConnector.
using System;
using Bridator.Framework.Base.Serv_DefBase;
using MySqlConnector;

namespace Bridator.Framework.Base.Acda_AccessoBase
{
    internal static class Connessione
    {
        private static DbConfig Config
        {
            get { return DbConfig.Current ?? throw new InvalidOperationException("DbConfig.Current is not set: initialize the database configuration first."); }
        }

        /// <summary>The database that holds a table of strDatabase: NomeDbUnico when all tables share one.</summary>
        internal static string NomeDatabase(string strDatabase)
        {
            return Config.DbUnico ? Config.NomeDbUnico : strDatabase;
        }

        /// <summary>An open connection; strDatabase (when given) becomes its default database.</summary>
        internal static MySqlConnection Apri(string strDatabase)
        {
            DbConfig objConfig = Config;
            MySqlConnectionStringBuilder csb = new MySqlConnectionStringBuilder
            {
                Server = objConfig.Server,
                Port = (uint)objConfig.Port,
                UserID = objConfig.User,
                Password = objConfig.Password
            };
            if (!string.IsNullOrEmpty(strDatabase))
                csb.Database = NomeDatabase(strDatabase);
            MySqlConnection con = new MySqlConnection(csb.ConnectionString);
            con.Open();
            return con;
        }

        /// <summary>An identifier between backticks (names hold '-' or start with digits).</summary>
        internal static string Nome(string strNome)
        {
            return "`" + strNome.Replace("`", "``") + "`";
        }
    }
}
