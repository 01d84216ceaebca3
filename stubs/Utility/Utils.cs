// Stand-in for the maker's framework (RALNELIA.Framework.CS.Base.Serv_Utility.Utils): not the real library,
// only the members that the 740 transfer calls: folders, files and small data-set helpers.
// The menu host's members are in MenuHost.cs, the printer's in Stampa.cs.
using System;
using System.Data;
using System.IO;
using System.Xml;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Serv_DefBase;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public enum FileTypeForCreate
    {
        /// <summary>The log of an import, in the folder CommonLibrary.Path.Log of the archive drive.</summary>
        LogForImport
    }

    public static partial class Utils
    {
        private static string _strDriveArchivi = "";

        /// <summary>A path written with '\' (as the program writes them) in the form of this system.</summary>
        internal static string PercorsoLocale(string strPercorso)
        {
            return Path.DirectorySeparatorChar == '\\' ? strPercorso : strPercorso.Replace('\\', Path.DirectorySeparatorChar);
        }

        /// <summary>
        /// Creates on strDrive the working folders of CommonLibrary.Path (Tab, Log, Elab, Tmp, Cfg) and the folder
        /// of the archive strNumArc (Path.Arc with "xxx" replaced by the number); remembers strDrive as the archive drive.
        /// </summary>
        public static void CreatePath(string strDrive, string strNumArc)
        {
            _strDriveArchivi = strDrive;
            foreach (string strCartella in new[] { CommonLibrary.Path.Tab, CommonLibrary.Path.Log, CommonLibrary.Path.Elab,
                CommonLibrary.Path.Tmp, CommonLibrary.Path.Cfg, CommonLibrary.Path.Arc.Replace("xxx", strNumArc) })
                Directory.CreateDirectory(PercorsoLocale(strDrive + strCartella));
        }

        /// <summary>
        /// Copies the files of the installation folder (strDrivePrg + strCompletePath + "\INSTALL") that the archive
        /// folder (strDriveArc + strCompletePath + "\ARCHIVI") does not have yet. False when a copy fails.
        /// </summary>
        public static bool CopiaFilesDaInstallazioneInArchivi(string strDrivePrg, string strDriveArc, string strCompletePath)
        {
            string strOrigine = PercorsoLocale(strDrivePrg + strCompletePath + "\\INSTALL");
            string strDestinazione = PercorsoLocale(strDriveArc + strCompletePath + "\\ARCHIVI");
            if (!Directory.Exists(strOrigine))
                return true;
            try
            {
                Directory.CreateDirectory(strDestinazione);
                foreach (string strFile in Directory.GetFiles(strOrigine))
                {
                    string strCopia = Path.Combine(strDestinazione, Path.GetFileName(strFile));
                    if (!File.Exists(strCopia))
                        File.Copy(strFile, strCopia);
                }
                return true;
            }
            catch (IOException)
            {
                return false;
            }
        }

        /// <summary>
        /// The table of strFile (an XML file whose root holds one element per row, each with one child per field)
        /// with the columns aColonne, as a one-table set; the table is empty when the file does not exist.
        /// </summary>
        public static DataSet ReaddsCodCampi(string strFile, string[] aColonne)
        {
            DataSet ds = new DataSet("CODCAMPI");
            DataTable dt = ds.Tables.Add("Campo");
            foreach (string strColonna in aColonne)
                dt.Columns.Add(strColonna, typeof(string));

            string strPercorso = PercorsoLocale(strFile);
            if (!File.Exists(strPercorso))
                return ds;
            XmlDocument doc = new XmlDocument();
            doc.Load(strPercorso);
            foreach (XmlNode nodo in doc.DocumentElement.ChildNodes)
            {
                if (nodo.NodeType != XmlNodeType.Element)
                    continue;
                DataRow dr = dt.NewRow();
                foreach (string strColonna in aColonne)
                    dr[strColonna] = nodo[strColonna] == null ? "" : nodo[strColonna].InnerText.Trim();
                dt.Rows.Add(dr);
            }
            return ds;
        }

        /// <summary>True when the folder exists.</summary>
        public static bool QppDirExist(string strPath)
        {
            return Directory.Exists(PercorsoLocale(strPath));
        }

        /// <summary>
        /// The full name of a file to create: strNomeFile + strEstensione (with the date and time between them when
        /// bolUnivoco) in strCartella, or, when that is null, in the folder of enTipoFile (LogForImport: the archive
        /// drive given to CreatePath + CommonLibrary.Path.Log). The folder is created when missing.
        /// </summary>
        public static string CreateFullNameFile(FileTypeForCreate enTipoFile, string strNomeFile, string strEstensione, bool bolUnivoco, string strCartella)
        {
            if (strCartella == null)
                strCartella = _strDriveArchivi + CommonLibrary.Path.Log;
            Directory.CreateDirectory(PercorsoLocale(strCartella));
            string strNome = strNomeFile + (bolUnivoco ? DateTime.Now.ToString("yyyyMMddHHmmss") : "") + strEstensione;
            return PercorsoLocale(strCartella.TrimEnd('\\') + "\\" + strNome);
        }

        /// <summary>
        /// True when the table strTabella of the database strNomeDb has no rows of the archive strNumArc (with
        /// bolTuttiArchivi: no rows at all), or does not exist.
        /// </summary>
        public static bool ArchivioVuoto(string strTabella, string strNomeDb, string strNumArc, bool bolTuttiArchivi)
        {
            DbConfig objConfig = DbConfig.Current;
            if (!AcdaDataBase.ExistTable(strTabella, objConfig != null && objConfig.DbUnico ? objConfig.NomeDbUnico : strNomeDb))
                return true;
            SQLHelper.SelectColumns objColonne = new SQLHelper.SelectColumns();
            objColonne.AddColumnPrinc("Sys_NumArc", true);
            SQLHelper objSql = new SQLHelper(0, strTabella, objColonne);
            if (!bolTuttiArchivi)
                objSql.AddConfCampoPrincValore("", "Sys_NumArc", SQLHelper.TipoConfronto.Uguale, strNumArc);
            DataSet ds = new ComandiDB().EseguiAggregazione(strNomeDb, objSql.CreateSQL());
            return ds.Tables[0].Rows.Count == 0 || ds.Tables[0].Rows[0][0] == DBNull.Value;
        }

        /// <summary>
        /// True when a column of the row dr (table strTabella of ds) from position intDa to intA (1 = the first
        /// column) holds a value: not null, not blank, not 0, not False.
        /// </summary>
        public static bool CompSezione(DataSet ds, string strTabella, DataRow dr, int intDa, int intA)
        {
            DataTable dt = ds.Tables[strTabella];
            for (int i = intDa - 1; i < intA && i < dt.Columns.Count; i++)
                if (!ValoreVuoto(dr[dt.Columns[i]]))
                    return true;
            return false;
        }

        /// <summary>The highest number in the column strColonna among the rows that match strFilter (0 when none).</summary>
        public static int LastKeyMovFilter(DataSet ds, string strFilter, string strColonna)
        {
            int intMax = 0;
            foreach (DataTable dt in ds.Tables)
            {
                if (!dt.Columns.Contains(strColonna))
                    continue;
                foreach (DataRow dr in dt.Select(strFilter))
                    intMax = Math.Max(intMax, Calcoli.ValInt(dr[strColonna].ToString()));
                break;
            }
            return intMax;
        }

        /// <summary>True for null, blank text, zero and False.</summary>
        internal static bool ValoreVuoto(object objValore)
        {
            if (objValore == null || objValore is DBNull)
                return true;
            if (objValore is string)
                return ((string)objValore).Trim() == "";
            if (objValore is bool)
                return !(bool)objValore;
            if (objValore is IConvertible && Type.GetTypeCode(objValore.GetType()) >= TypeCode.SByte && Type.GetTypeCode(objValore.GetType()) <= TypeCode.Decimal)
                return Convert.ToDecimal(objValore) == 0;
            return false;
        }
    }
}
