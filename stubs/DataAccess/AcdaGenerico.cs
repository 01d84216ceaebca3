// Stand-in for the maker's framework (Bridator.Framework.Base.Acda_Accesso.AcdaGenerico): not the real library,
// only the members that the 740 parts call. It reads the archive tables from MariaDB.
using System.Data;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Serv_DefBase;
using MySqlConnector;

namespace Bridator.Framework.Base.Acda_Accesso
{
    public static class AcdaGenerico
    {
        /// <summary>Fills the table strTableName of ds (from its NomeDatabase) with the rows that meet objConditions; returns ds.</summary>
        public static DataSetBase FindBy(DataSetBase ds, string strTableName, Conditions objConditions)
        {
            DataTableBase dt = (DataTableBase)ds.Tables[strTableName];
            using (MySqlConnection con = Connessione.Apri(dt.NomeDatabase))
            using (MySqlCommand cmd = new MySqlCommand("", con))
            {
                cmd.CommandText = "SELECT * FROM " + Connessione.Nome(strTableName) + objConditions.CreaWhere(cmd);
                using (MySqlDataAdapter da = new MySqlDataAdapter(cmd))
                {
                    da.MissingSchemaAction = MissingSchemaAction.Ignore;
                    da.Fill(dt);
                }
            }
            return ds;
        }

        /// <summary>As FindBy: only the table strTableName.</summary>
        public static DataSetBase FindBySingola(DataSetBase ds, string strTableName, Conditions objConditions)
        {
            return FindBy(ds, strTableName, objConditions);
        }

        /// <summary>As FindBy, then fills the tables below strTableName with the rows of the rows found.</summary>
        public static DataSetBase FindByGerarchico(DataSetBase ds, string strTableName, Conditions objConditions)
        {
            FindBy(ds, strTableName, objConditions);
            CaricaFigli(ds, ds.Tables[strTableName]);
            return ds;
        }

        // The tables below are those of the set's relations; a set without relations links its tables by Sys_NumArc and Sys_NumDic.
        private static void CaricaFigli(DataSetBase ds, DataTable dtPadre)
        {
            if (ds.Relations.Count > 0)
            {
                foreach (DataRelation rel in dtPadre.ChildRelations)
                {
                    foreach (DataRow drPadre in dtPadre.Select())
                        CaricaFiglio(ds, rel.ChildTable, drPadre, rel.ParentColumns, rel.ChildColumns);
                    CaricaFigli(ds, rel.ChildTable);
                }
                return;
            }
            string[] aChiavi = { "Sys_NumArc", "Sys_NumDic" };
            foreach (DataTable dtFiglio in ds.Tables)
            {
                if (dtFiglio == dtPadre || !dtPadre.Columns.Contains(aChiavi[0]) || !dtPadre.Columns.Contains(aChiavi[1])
                    || !dtFiglio.Columns.Contains(aChiavi[0]) || !dtFiglio.Columns.Contains(aChiavi[1]))
                    continue;
                foreach (DataRow drPadre in dtPadre.Select())
                    CaricaFiglio(ds, dtFiglio, drPadre,
                        new[] { dtPadre.Columns[aChiavi[0]], dtPadre.Columns[aChiavi[1]] },
                        new[] { dtFiglio.Columns[aChiavi[0]], dtFiglio.Columns[aChiavi[1]] });
            }
        }

        private static void CaricaFiglio(DataSetBase ds, DataTable dtFiglio, DataRow drPadre, DataColumn[] aColPadre, DataColumn[] aColFiglio)
        {
            Conditions objConditions = new Conditions();
            for (int i = 0; i < aColFiglio.Length; i++)
                objConditions.AddNewCondition(i == 0 ? "" : "AND", dtFiglio.TableName, aColFiglio[i].ColumnName, "=", drPadre[aColPadre[i]]);
            FindBy(ds, dtFiglio.TableName, objConditions);
        }
    }
}
