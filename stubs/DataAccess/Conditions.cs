// Stand-in for the maker's framework (Bridator.Framework.Base.Serv_DefBase.Conditions): not the real library,
// only the members that the 740 parts call. The conditions reach MariaDB as parameters.
using System;
using System.Collections.Generic;
using System.Text;
using Bridator.Framework.Base.Acda_AccessoBase;
using MySqlConnector;

namespace Bridator.Framework.Base.Serv_DefBase
{
    /// <summary>The WHERE of a search: each condition is "op table.column comparison value".</summary>
    public class Conditions
    {
        private readonly List<Tuple<string, string, string, string, object>> _lstCondizioni = new List<Tuple<string, string, string, string, object>>();

        public void AddNewCondition(string strOperatore, string strTabella, string strColonna, string strConfronto, object objValore)
        {
            _lstCondizioni.Add(Tuple.Create(strOperatore, strTabella, strColonna, strConfronto, objValore));
        }

        /// <summary>" WHERE ..." (or "" when empty); the values go into cmd as parameters.</summary>
        internal string CreaWhere(MySqlCommand cmd)
        {
            if (_lstCondizioni.Count == 0) return "";
            StringBuilder sb = new StringBuilder(" WHERE");
            foreach (var c in _lstCondizioni)
            {
                string strParametro = "@c" + cmd.Parameters.Count;
                sb.Append(' ').Append(c.Item1.Trim()).Append(' ')
                  .Append(Connessione.Nome(c.Item2)).Append('.').Append(Connessione.Nome(c.Item3))
                  .Append(' ').Append(c.Item4.Trim()).Append(' ').Append(strParametro);
                cmd.Parameters.AddWithValue(strParametro, c.Item5 ?? DBNull.Value);
            }
            return sb.ToString();
        }
    }
}
