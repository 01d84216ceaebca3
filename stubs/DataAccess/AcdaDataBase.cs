// Stand-in for the maker's framework (Bridator.Framework.Base.Acda_AccessoBase.AcdaDataBase): not the real library,
// only the members that the 740 parts call. It asks MariaDB's information_schema.
using System;
using MySqlConnector;

namespace Bridator.Framework.Base.Acda_AccessoBase
{
    public static class AcdaDataBase
    {
        /// <summary>True when the database strDatabase holds the table strTabella.</summary>
        public static bool ExistTable(string strTabella, string strDatabase)
        {
            return Conta("SELECT COUNT(*) FROM information_schema.TABLES WHERE TABLE_SCHEMA = @db AND TABLE_NAME = @tab", strDatabase, strTabella) > 0;
        }

        /// <summary>True when the server holds the database strDatabase.</summary>
        public static bool ExistDataBase(string strDatabase)
        {
            return Conta("SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME = @db", strDatabase, null) > 0;
        }

        private static long Conta(string strSql, string strDatabase, string strTabella)
        {
            using (MySqlConnection con = Connessione.Apri(""))
            using (MySqlCommand cmd = new MySqlCommand(strSql, con))
            {
                cmd.Parameters.AddWithValue("@db", strDatabase);
                if (strTabella != null) cmd.Parameters.AddWithValue("@tab", strTabella);
                return Convert.ToInt64(cmd.ExecuteScalar());
            }
        }
    }
}
