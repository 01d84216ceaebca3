// Stand-in for the maker's framework (Bridator.Framework.Base.Acda_Accesso.SQLHelper): not the real library,
// only the members that the 740 parts call. CreateSQL gives MariaDB text that ComandiDB runs as it is,
// so the values are written into it as escaped literals.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using Bridator.Framework.Base.Acda_AccessoBase;

namespace Bridator.Framework.Base.Acda_Accesso
{
    /// <summary>Builds a SELECT (or, with Delete, a DELETE) on one main table.</summary>
    public class SQLHelper
    {
        public enum TipoConfronto { Uguale }

        /// <summary>The columns a SELECT returns; "Princ" ones belong to the main table.</summary>
        public class SelectColumns
        {
            // table (null: the main table), column, MAX of the column
            internal readonly List<Tuple<string, string, bool>> Colonne = new List<Tuple<string, string, bool>>();

            public void AddColumnPrinc(string strColonna, bool bolMax = false)
            {
                Colonne.Add(Tuple.Create((string)null, strColonna, bolMax));
            }

            public void AddColumn(string strTabella, string strColonna)
            {
                Colonne.Add(Tuple.Create(strTabella, strColonna, false));
            }
        }

        private readonly string _strTabella;
        private readonly SelectColumns _objColonne;
        // joined table, its ON conditions
        private readonly List<Tuple<string, List<string>>> _lstJoin = new List<Tuple<string, List<string>>>();
        private readonly List<string> _lstWhere = new List<string>();
        private readonly List<string> _lstOrderBy = new List<string>();

        /// <summary>When True, CreateSQL gives a DELETE from the main table.</summary>
        public bool Delete { get; set; }

        /// <param name="intTipo">0 as the callers pass it; the stand-in does not use it.</param>
        public SQLHelper(int intTipo, string strTabella, SelectColumns objColonne = null)
        {
            _strTabella = strTabella;
            _objColonne = objColonne;
        }

        /// <summary>LEFT JOIN of strTabella on main.strColonnaPrinc = strTabella.strColonnaJoin; returns its index.</summary>
        public int NewJoinStatement(string strTabella, string strColonnaPrinc, string strColonnaJoin)
        {
            _lstJoin.Add(Tuple.Create(strTabella, new List<string>()));
            AddJoinOtherCondition(_lstJoin.Count - 1, strColonnaPrinc, strColonnaJoin);
            return _lstJoin.Count - 1;
        }

        /// <summary>Adds "AND main.strColonnaPrinc = joined.strColonnaJoin" to the join intIndice.</summary>
        public void AddJoinOtherCondition(int intIndice, string strColonnaPrinc, string strColonnaJoin)
        {
            _lstJoin[intIndice].Item2.Add(Campo(_strTabella, strColonnaPrinc) + " = " + Campo(_lstJoin[intIndice].Item1, strColonnaJoin));
        }

        public void AddConfCampoValore(string strOperatore, string strTabella, string strColonna, TipoConfronto enConfronto, object objValore)
        {
            _lstWhere.Add((strOperatore.Trim() + " " + Campo(strTabella, strColonna) + " " + Operatore(enConfronto) + " " + Letterale(objValore)).Trim());
        }

        public void AddConfCampoPrincValore(string strOperatore, string strColonna, TipoConfronto enConfronto, object objValore)
        {
            AddConfCampoValore(strOperatore, _strTabella, strColonna, enConfronto, objValore);
        }

        public void AddOrderByPrinc(string strColonna)
        {
            _lstOrderBy.Add(Campo(_strTabella, strColonna));
        }

        public string CreateSQL()
        {
            string strWhere = _lstWhere.Count == 0 ? "" : " WHERE " + string.Join(" ", _lstWhere);
            if (Delete)
                return "DELETE FROM " + Connessione.Nome(_strTabella) + strWhere;

            string strColonne = "*";
            if (_objColonne != null && _objColonne.Colonne.Count > 0)
                strColonne = string.Join(", ", _objColonne.Colonne.Select(c =>
                    c.Item3 ? "MAX(" + Campo(c.Item1 ?? _strTabella, c.Item2) + ")" : Campo(c.Item1 ?? _strTabella, c.Item2)));
            return "SELECT " + strColonne + " FROM " + Connessione.Nome(_strTabella)
                + string.Concat(_lstJoin.Select(j => " LEFT JOIN " + Connessione.Nome(j.Item1) + " ON " + string.Join(" AND ", j.Item2))) + strWhere
                + (_lstOrderBy.Count == 0 ? "" : " ORDER BY " + string.Join(", ", _lstOrderBy));
        }

        private static string Campo(string strTabella, string strColonna)
        {
            return Connessione.Nome(strTabella) + "." + Connessione.Nome(strColonna);
        }

        private static string Operatore(TipoConfronto enConfronto)
        {
            return "=";
        }

        /// <summary>A value as a MariaDB literal: text quoted with ' doubled and \ escaped, numbers invariant.</summary>
        private static string Letterale(object objValore)
        {
            if (objValore == null || objValore is DBNull) return "NULL";
            if (objValore is bool) return (bool)objValore ? "1" : "0";
            if (objValore is DateTime) return "'" + ((DateTime)objValore).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
            TypeCode enTipo = Type.GetTypeCode(objValore.GetType());
            if (enTipo >= TypeCode.SByte && enTipo <= TypeCode.Decimal)
                return Convert.ToString(objValore, CultureInfo.InvariantCulture);
            return "'" + Convert.ToString(objValore, CultureInfo.InvariantCulture).Replace("\\", "\\\\").Replace("'", "''") + "'";
        }
    }
}
