// Stand-in for the maker's framework (RALNELIA.Framework.CS.Base.Serv_Utility.Tracont): not the real library,
// only the members that the 740 transfer calls. It reads the fixed-width files of the accounting program.
using System;
using System.Data;
using System.Globalization;
using System.IO;
using System.Reflection;
using System.Text;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public static class Tracont
    {
        /// <summary>
        /// Adds to ds.Tables[strTableName] one row for each record of strFile. A record is a line of RetLenTab
        /// characters (the table's property; the sum of the columns' ExtLenCampoOrg when it has none) ended by
        /// CR LF; a last SUB (0x1A) is allowed. The columns are sliced in their order, each ExtLenCampoOrg wide,
        /// and converted by their type: text (right blanks dropped), whole amounts, dates GGMMAAAA, "X" for True.
        /// Blank text, zero amounts, no date and False stay null, as the record layouts keep them.
        /// A file that does not exist adds nothing.
        /// </summary>
        public static void FileAsciiToDs(DataSet ds, string strFile, string strTableName)
        {
            DataTable dt = ds.Tables[strTableName];
            string strPercorso = Utils.PercorsoLocale(strFile);
            if (!File.Exists(strPercorso))
                return;

            int intLenRec = RetLenTab(dt);
            string strTesto = File.ReadAllText(strPercorso, Encoding.GetEncoding(1252));
            foreach (string strRiga in strTesto.Split(new[] { "\r\n", "\n" }, StringSplitOptions.None))
            {
                string strRecord = strRiga.TrimEnd('\r', (char)26);
                if (strRecord.Trim() == "")
                    continue;
                strRecord = strRecord.PadRight(intLenRec);

                DataRow dr = dt.NewRow();
                int intPos = 0;
                foreach (DataColumn dc in dt.Columns)
                {
                    int intLen = LenCampo(dc);
                    if (intLen <= 0)
                        continue;
                    string strCampo = intPos < strRecord.Length ? strRecord.Substring(intPos, Math.Min(intLen, strRecord.Length - intPos)) : "";
                    intPos += intLen;
                    object objValore = Converti(dc, strCampo);
                    if (objValore != null)
                        dr[dc] = objValore;
                }
                dt.Rows.Add(dr);
            }
        }

        /// <summary>"X" for True, "" for False.</summary>
        public static string OkBarr(this bool bolValore)
        {
            return bolValore ? "X" : "";
        }

        /// <summary>"X" for a one-character flag that holds "X", "" otherwise.</summary>
        public static string OkBarr(this string strValore)
        {
            return (strValore ?? "").Trim().ToUpperInvariant() == "X" ? "X" : "";
        }

        /// <summary>The date as GGMMAAAA; "" for no date (DateTime.MinValue).</summary>
        public static string DateTimeToString(this DateTime dtValore)
        {
            return dtValore == DateTime.MinValue ? "" : dtValore.ToString("ddMMyyyy", CultureInfo.InvariantCulture);
        }

        private static int LenCampo(DataColumn dc)
        {
            return Convert.ToInt32(dc.ExtendedProperties["ExtLenCampoOrg"] ?? 0);
        }

        private static int RetLenTab(DataTable dt)
        {
            PropertyInfo pi = dt.GetType().GetProperty("RetLenTab", BindingFlags.Public | BindingFlags.Instance, null, typeof(int), Type.EmptyTypes, null);
            if (pi != null)
                return (int)pi.GetValue(dt, null);
            int intLen = 0;
            foreach (DataColumn dc in dt.Columns)
                intLen += LenCampo(dc);
            return intLen;
        }

        /// <summary>The value of one field for the column dc; null when the field is empty.</summary>
        private static object Converti(DataColumn dc, string strCampo)
        {
            if (dc.DataType == typeof(string))
            {
                string strTesto = strCampo.TrimEnd();
                if (dc.MaxLength > 0 && strTesto.Length > dc.MaxLength)
                    strTesto = strTesto.Substring(0, dc.MaxLength);
                return strTesto == "" ? null : strTesto;
            }
            if (dc.DataType == typeof(bool))
                return strCampo.Trim().ToUpperInvariant() == "X" ? (object)true : null;
            if (dc.DataType == typeof(DateTime))
            {
                DateTime dtData;
                if (DateTime.TryParseExact(strCampo.Trim(), "ddMMyyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, out dtData))
                    return dtData;
                return null;
            }
            decimal decValore;
            if (!decimal.TryParse(strCampo.Trim(), NumberStyles.AllowLeadingSign | NumberStyles.AllowTrailingSign, CultureInfo.InvariantCulture, out decValore)
                || decValore == 0)
                return null;
            return Convert.ChangeType(decValore, dc.DataType, CultureInfo.InvariantCulture);
        }
    }
}
