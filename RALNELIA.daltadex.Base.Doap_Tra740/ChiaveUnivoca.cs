/*
 * Builds a filter string that selects rows whose key columns match this object's values.
 * GetQuery4Dataset walks the public fields in a fixed order and appends one condition per field,
 * joining them with AND. A field left at its default (an empty or blank string, or zero) matches
 * both that default and null. Any other value must match exactly, with single quotes doubled in
 * string values.
 */
using System;
using RALNELIA.daltadex.Base.Doap_Tra740;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
    /// <summary>
    /// Each public field is one part of a composite key, and only GetQuery4Dataset reads the
    /// fields.
    /// </summary>
    public class ChiaveUnivoca
    {
        /// <summary>
        /// Every default here ("" or 0) is the value the query treats as unset, so a new instance
        /// matches rows where all twelve columns are empty, zero or null.
        /// </summary>
        public string KeyCodFis = "";
        public int ReddIrap = 0;
        public int TipoDich = 0;
        public int TipoDich_IRAP = 0;
        public int TipoDich_CNM = 0;
        public int TipoDichSemp770 = 0;
        public string CorrIntParz770 = "";
        public string StartPeriod = "";
        public string EndPeriod = "";
        public string Simulazione = "";
        public int PrgTipoDichCNM = 0;
        public int PrgTipoDichIRAP = 0;
        public int PrgTipoDichRed = 0;

        public string GetQuery4Dataset()
        {
            // The result is built by plain concatenation, with one parenthesised or simple
            // comparison for each field.
            string strQuery = "";

            /* KeyCodFis */
            if (KeyCodFis.Trim() == "")
                strQuery += "(KeyCodFis = '' Or KeyCodFis is null)";
            else
                strQuery += ("KeyCodFis = '" + KeyCodFis.Replace("'", "''") + "'");
            // Each separator is appended after a clause and never after the last one, so the
            // string has no leading or trailing AND.
            strQuery += " AND ";

            /* ReddIrap */
            if (ReddIrap == 0)
                strQuery += "(ReddIrap = 0 Or ReddIrap is null)";
            else
                strQuery += ("ReddIrap = '" + ReddIrap.ToString() + "'");
            // Non-zero integers are written as quoted text, so ReddIrap = 5 produces ReddIrap =
            // '5'.
            strQuery += " AND ";

            /* TipoDich */
            if (TipoDich == 0)
                strQuery += "(TipoDich = 0 Or TipoDich is null)";
            else
                strQuery += ("TipoDich = '" + TipoDich.ToString() + "'");
            strQuery += " AND ";

            /* TipoDich_IRAP */
            if (TipoDich_IRAP == 0)
                strQuery += "(TipoDich_IRAP = 0 Or TipoDich_IRAP is null)";
            else
                strQuery += ("TipoDich_IRAP = '" + TipoDich_IRAP.ToString() + "'");
            strQuery += " AND ";

            /* TipoDich_CNM */
            if (TipoDich_CNM == 0)
                strQuery += "(TipoDichCNM = 0 Or TipoDichCNM is null)";
            else
                strQuery += ("TipoDichCNM = '" + TipoDich_CNM.ToString() + "'");
            // This field's underscore is dropped in the column name, so TipoDich_CNM = 2 becomes
            // TipoDichCNM = '2'.
            strQuery += " AND ";

            /* TipoDichSemp770 */
            if (TipoDichSemp770 == 0)
                strQuery += "(TipoDichSemp770 = 0 Or TipoDichSemp770 is null)";
            else
                strQuery += ("TipoDichSemp770 = '" + TipoDichSemp770.ToString() + "'");
            strQuery += " AND ";

            /* CorrIntParz770 */
            if (CorrIntParz770.Trim() == "")
                strQuery += "(CorrIntParz770 = '' Or CorrIntParz770 is null)";
            else
                strQuery += ("CorrIntParz770 = '" + CorrIntParz770.Replace("'", "''") + "'");
            strQuery += " AND ";

            /* StartPeriod */
            if (StartPeriod.Trim() == "")
                strQuery += "(ImpDal = '' Or ImpDal is null)";
            else
                strQuery += ("ImpDal = '" + StartPeriod.Replace("'", "''") + "'");
            // StartPeriod is compared against the ImpDal column, and the value is used as given
            // without any date formatting.
            strQuery += " AND ";

            /* EndPeriod */
            if (EndPeriod.Trim() == "")
                strQuery += "(ImpAl = '' Or ImpAl is null)";
            else
                strQuery += ("ImpAl = '" + EndPeriod.Replace("'", "''") + "'");
            // EndPeriod is compared against the ImpAl column in the same way.
            strQuery += " AND ";

            /* Simulazione */
            if (Simulazione.Trim() == "")
                strQuery += "(Simulazione = '' Or Simulazione is null)";
            else
                strQuery += ("Simulazione = '" + Simulazione.Replace("'", "''") + "'");
            strQuery += " AND ";

            /* PrgTipoDichCNM */
            if (PrgTipoDichCNM == 0)
                strQuery += "(PrgTipoDichCNM = 0 Or PrgTipoDichCNM is null)";
            else
                strQuery += ("PrgTipoDichCNM = '" + PrgTipoDichCNM.ToString() + "'");
            strQuery += " AND ";

            /* PrgTipoDichIRAP */
            if (PrgTipoDichIRAP == 0)
                strQuery += "(PrgTipoDichIRAP = 0 Or PrgTipoDichIRAP is null)";
            else
                strQuery += ("PrgTipoDichIRAP = '" + PrgTipoDichIRAP.ToString() + "'");
            strQuery += " AND ";

            /* PrgTipoDichRed */
            if (PrgTipoDichRed == 0)
                strQuery += "(PrgTipoDichRed = 0 Or PrgTipoDichRed is null)";
            else
                strQuery += ("PrgTipoDichRed = '" + PrgTipoDichRed.ToString() + "'");

            // With every field at its default, the string holds twelve null-tolerant clauses
            // joined by eleven ANDs.
            return strQuery;
        }

    }
}
