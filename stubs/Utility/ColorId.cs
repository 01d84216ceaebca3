// Stand-in for the maker's framework (RALNELIA.Framework.CS.Base.Serv_Utility.TrasferimentiEventHandler, ColorId):
// not the real library, only the members that the 740 transfer calls. While a row is hooked, a field whose value
// changes marks the row as updated (AreaUpd) and, when it is one of the field codes given, is recorded with the
// origin of the data ("colouring"), in an XML file of the declaration kept in its archive folder.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public class TrasferimentiEventHandler
    {
        /// <summary>The colouring of the declaration being transferred (null between two).</summary>
        public ColorId ColorId { get; set; }

        /// <summary>
        /// Starts the colouring of the declaration strKeyDic of the archive strNumArc of the program
        /// (enProcedura, enAnno), with origin strOrigine; the fields coloured are those listed (Tabella, NomeCampo)
        /// in dsCodCampi and dsCodCampiAggiuntivi (either may be null).
        /// </summary>
        public void create_ColorId(string strOrigine, SHRGestioneUtenti.Procedure enProcedura, SHRGestioneUtenti.ProcedureAnno enAnno,
            string strNumArc, string strKeyDic, DataSet dsCodCampi, DataSet dsCodCampiAggiuntivi)
        {
            SHRGestioneUtenti.Programma objProg = SHRGestioneUtenti.GetProg(enProcedura, enAnno, strNumArc);
            string strFile = objProg.ArchiveDrive + objProg.CompletePath + "\\ARCHIVI\\" + strNumArc + "\\CLR" + strKeyDic + ".XML";
            ColorId = new ColorId(strOrigine, strFile, dsCodCampi, dsCodCampiAggiuntivi);
        }
    }

    public class ColorId
    {
        private readonly string _strOrigine;
        private readonly string _strFile;
        private readonly HashSet<string> _setCampi = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        private readonly HashSet<DataRow> _setRighe = new HashSet<DataRow>();
        private readonly HashSet<DataTable> _setTabelle = new HashSet<DataTable>();
        private DataSet _dsColori;

        /// <summary>While True, changed fields neither mark their row nor are coloured.</summary>
        public bool SuspendHandler { get; set; }

        public ColorId(string strOrigine, string strFile, params DataSet[] aDsCodCampi)
        {
            _strOrigine = strOrigine;
            _strFile = Utils.PercorsoLocale(strFile);
            foreach (DataSet ds in aDsCodCampi)
                if (ds != null)
                    foreach (DataTable dt in ds.Tables)
                        foreach (DataRow dr in dt.Rows)
                            _setCampi.Add(dr["Tabella"] + "|" + dr["NomeCampo"]);
            _dsColori = NuoviColori();
        }

        /// <summary>Loads the colouring file of the declaration; when there is none, starts empty if bolCrea. False when nothing was loaded or started.</summary>
        public bool ClrLoadXML(bool bolCrea)
        {
            _dsColori = NuoviColori();
            if (File.Exists(_strFile))
            {
                _dsColori.ReadXml(_strFile);
                return true;
            }
            return bolCrea;
        }

        /// <summary>Writes the colouring file of the declaration (its folder is created when missing).</summary>
        public void ClrSaveXml()
        {
            Directory.CreateDirectory(Path.GetDirectoryName(_strFile));
            _dsColori.WriteXml(_strFile);
        }

        /// <summary>Hooks the rows: from now on a field that changes marks its row (AreaUpd = True) and is coloured.</summary>
        public void AddEventHandler(params DataRowBase[] aRighe)
        {
            foreach (DataRowBase dr in aRighe)
            {
                _setRighe.Add(dr);
                if (_setTabelle.Add(dr.Table))
                    dr.Table.ColumnChanging += Tabella_ColumnChanging;
            }
        }

        /// <summary>Unhooks the rows (and their table once none of its rows is hooked).</summary>
        public void RemoveEventHandler(params DataRowBase[] aRighe)
        {
            foreach (DataRowBase dr in aRighe)
            {
                _setRighe.Remove(dr);
                bool bolAltre = false;
                foreach (DataRow drAgganciata in _setRighe)
                    bolAltre |= drAgganciata.Table == dr.Table;
                if (!bolAltre && _setTabelle.Remove(dr.Table))
                    dr.Table.ColumnChanging -= Tabella_ColumnChanging;
            }
        }

        /// <summary>
        /// When the quadro of ds was forced by hand (strForza not blank) and the transfer has updated it, records
        /// its ForzaQuadro field as coloured, so that the forced quadro shows as changed by the transfer.
        /// True when the quadro is forced.
        /// </summary>
        public bool ControllaForzaturaQuadro(string strForza, DataSetBase ds)
        {
            if (string.IsNullOrEmpty(strForza) || strForza.Trim() == "")
                return false;
            Colora(ds.Tables[0].TableName, "ForzaQuadro");
            return true;
        }

        private void Tabella_ColumnChanging(object sender, DataColumnChangeEventArgs e)
        {
            if (SuspendHandler || !_setRighe.Contains(e.Row) || !Cambiato(e.Row[e.Column], e.ProposedValue))
                return;
            ((DataRowBase)e.Row).AreaUpd = true;
            if (_setCampi.Contains(e.Column.Table.TableName + "|" + e.Column.ColumnName))
                Colora(e.Column.Table.TableName, e.Column.ColumnName);
        }

        /// <summary>A change is a new value other than the old one; null, blank, 0 and False count as one same empty value.</summary>
        private static bool Cambiato(object objVecchio, object objNuovo)
        {
            bool bolVuotoVecchio = Utils.ValoreVuoto(objVecchio), bolVuotoNuovo = Utils.ValoreVuoto(objNuovo);
            if (bolVuotoVecchio || bolVuotoNuovo)
                return bolVuotoVecchio != bolVuotoNuovo;
            return Convert.ToString(objVecchio, CultureInfo.InvariantCulture) != Convert.ToString(objNuovo, CultureInfo.InvariantCulture);
        }

        private void Colora(string strTabella, string strCampo)
        {
            DataTable dt = _dsColori.Tables[0];
            foreach (DataRow dr in dt.Rows)
                if ((string)dr["Tabella"] == strTabella && (string)dr["NomeCampo"] == strCampo)
                {
                    dr["Origine"] = _strOrigine;
                    return;
                }
            dt.Rows.Add(strTabella, strCampo, _strOrigine);
        }

        private static DataSet NuoviColori()
        {
            DataSet ds = new DataSet("COLORI");
            DataTable dt = ds.Tables.Add("Campo");
            dt.Columns.Add("Tabella", typeof(string));
            dt.Columns.Add("NomeCampo", typeof(string));
            dt.Columns.Add("Origine", typeof(string));
            return ds;
        }
    }
}
