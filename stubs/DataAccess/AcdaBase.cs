// Stand-in for the maker's framework (Bridator.Framework.Base.Acda_Accesso.AcdaBase): not the real library,
// only the members that the 740 parts call. It writes the archive tables to MariaDB.
using System.Collections.Generic;
using System.Data;
using System.Linq;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Serv_DefBase;
using MySqlConnector;

namespace Bridator.Framework.Base.Acda_Accesso
{
    public static class AcdaBase
    {
        /// <summary>
        /// Writes the changes of every table of ds to its NomeDatabase (NomeDbUnico when DbUnico), in one transaction:
        /// deleted rows first (tables in reverse OrdineAggiornamento), then added and changed rows (in OrdineAggiornamento).
        /// Rows are found by the table's primary key (all columns when it has none). An auto-increment column
        /// (Sys_Identity) is numbered by the database and read back. Returns ds with its changes accepted.
        /// </summary>
        public static DataSetBase ScriviDati(DataSetBase ds)
        {
            List<DataTableBase> lstTabelle = ds.Tables.OfType<DataTableBase>().OrderBy(t => t.OrdineAggiornamento).ToList();
            using (MySqlConnection con = Connessione.Apri(""))
            using (MySqlTransaction tr = con.BeginTransaction())
            {
                foreach (DataTableBase dt in Enumerable.Reverse(lstTabelle))
                    foreach (DataRow dr in dt.Rows)
                        if (dr.RowState == DataRowState.Deleted)
                            Esegui(con, tr, "DELETE FROM " + NomeTabella(dt) + Chiave(dt), dr, new DataColumn[0], Chiavi(dt));
                foreach (DataTableBase dt in lstTabelle)
                {
                    DataColumn[] aColonne = dt.Columns.Cast<DataColumn>().Where(c => !c.AutoIncrement && c.Expression == "").ToArray();
                    foreach (DataRow dr in dt.Rows)
                    {
                        if (dr.RowState == DataRowState.Added)
                        {
                            long lngId = Esegui(con, tr, "INSERT INTO " + NomeTabella(dt) + " (" + string.Join(", ", aColonne.Select(c => Connessione.Nome(c.ColumnName)))
                                + ") VALUES (" + string.Join(", ", aColonne.Select((c, i) => "@v" + i)) + ")", dr, aColonne, new DataColumn[0]);
                            DataColumn dcId = dt.Columns.Cast<DataColumn>().FirstOrDefault(c => c.AutoIncrement);
                            if (dcId != null && lngId > 0) dr[dcId] = lngId;
                        }
                        else if (dr.RowState == DataRowState.Modified)
                            Esegui(con, tr, "UPDATE " + NomeTabella(dt) + " SET " + string.Join(", ", aColonne.Select((c, i) => Connessione.Nome(c.ColumnName) + " = @v" + i))
                                + Chiave(dt), dr, aColonne, Chiavi(dt));
                    }
                }
                tr.Commit();
            }
            ds.AcceptChanges();
            return ds;
        }

        private static string NomeTabella(DataTableBase dt)
        {
            return Connessione.Nome(Connessione.NomeDatabase(dt.NomeDatabase)) + "." + Connessione.Nome(dt.TableName);
        }

        private static DataColumn[] Chiavi(DataTableBase dt)
        {
            return dt.PrimaryKey.Length > 0 ? dt.PrimaryKey : dt.Columns.Cast<DataColumn>().Where(c => c.Expression == "").ToArray();
        }

        // WHERE on the key columns, null-safe (<=>), with the row's original values.
        private static string Chiave(DataTableBase dt)
        {
            return " WHERE " + string.Join(" AND ", Chiavi(dt).Select((c, i) => Connessione.Nome(c.ColumnName) + " <=> @k" + i));
        }

        // Runs strSql with @v0.. = current values of aValori and @k0.. = original values of aChiavi; returns the id it numbered.
        private static long Esegui(MySqlConnection con, MySqlTransaction tr, string strSql, DataRow dr, DataColumn[] aValori, DataColumn[] aChiavi)
        {
            using (MySqlCommand cmd = new MySqlCommand(strSql, con, tr))
            {
                for (int i = 0; i < aValori.Length; i++)
                    cmd.Parameters.AddWithValue("@v" + i, dr[aValori[i], DataRowVersion.Current]);
                for (int i = 0; i < aChiavi.Length; i++)
                    cmd.Parameters.AddWithValue("@k" + i, dr[aChiavi[i], DataRowVersion.Original]);
                cmd.ExecuteNonQuery();
                return cmd.LastInsertedId;
            }
        }
    }
}
