// Stand-in for the maker's framework (Bridator.Framework.Base.Acda_AccessoBase.ComandiDB): not the real library,
// only the members that the 740 parts call. The SQL the caller gives runs on MariaDB as it is.
using Bridator.Framework.Base.Serv_DefBase;
using MySqlConnector;

namespace Bridator.Framework.Base.Acda_AccessoBase
{
    public class ComandiDB
    {
        /// <summary>The rows of the query strSql, run in strDatabase, as Tables[0] of a new set.</summary>
        public DataSetBase EseguiAggregazione(string strDatabase, string strSql)
        {
            DataSetBase ds = new DataSetBase();
            using (MySqlConnection con = Connessione.Apri(strDatabase))
            using (MySqlDataAdapter da = new MySqlDataAdapter(strSql, con))
                da.Fill(ds);
            return ds;
        }

        /// <summary>Runs the command strSql in strDatabase; returns the rows it touched.</summary>
        public int EseguiCommand(string strDatabase, string strSql)
        {
            using (MySqlConnection con = Connessione.Apri(strDatabase))
            using (MySqlCommand cmd = new MySqlCommand(strSql, con))
                return cmd.ExecuteNonQuery();
        }
    }
}
