// Stand-in for the maker's framework (RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli, StringExtensions):
// not the real library, only the members that the 740 transfer calls.
using System;
using System.Globalization;
using System.Text;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public static class Calcoli
    {
        /// <summary>The number at the start of strValore, as Visual Basic's Val reads it ("" or text: 0).</summary>
        public static decimal Val(this string strValore)
        {
            return (decimal)Microsoft.VisualBasic.Conversion.Val(strValore ?? "");
        }

        public static short ValShort(this string strValore)
        {
            return Convert.ToInt16(Val(strValore));
        }

        public static int ValInt(this string strValore)
        {
            return Convert.ToInt32(Val(strValore));
        }

        public static long ValLong(this string strValore)
        {
            return Convert.ToInt64(Val(strValore));
        }

        /// <summary>True for "X" or a number other than 0.</summary>
        public static bool ValBool(this string strValore)
        {
            return (strValore ?? "").Trim().ToUpperInvariant() == "X" || Val(strValore) != 0;
        }

        /// <summary>A date GGMMAAAA turned into AAAAMMGG; "" for a blank date.</summary>
        public static string GiraDataGGMMAAAA(this string strData)
        {
            if (string.IsNullOrEmpty(strData) || strData.Trim() == "")
                return "";
            strData = strData.PadRight(8);
            return strData.Substring(4, 4) + strData.Substring(2, 2) + strData.Substring(0, 2);
        }

        /// <summary>strDato laid into strMaschera: each '#' takes the next character (a blank when none is left).</summary>
        public static string FormattaDato(string strDato, string strMaschera)
        {
            StringBuilder sb = new StringBuilder();
            int intPos = 0;
            foreach (char c in strMaschera)
            {
                if (c == '#')
                    sb.Append(strDato != null && intPos < strDato.Length ? strDato[intPos++] : ' ');
                else
                    sb.Append(c);
            }
            return sb.ToString();
        }

        /// <summary>Today as GGMMAAAA.</summary>
        public static string RetCurDate()
        {
            return DateTime.Now.ToString("ddMMyyyy", CultureInfo.InvariantCulture);
        }

        /// <summary>The time now as HHMMSS.</summary>
        public static string RetCurTime()
        {
            return DateTime.Now.ToString("HHmmss", CultureInfo.InvariantCulture);
        }
    }

    public static class StringExtensions
    {
        /// <summary>The first intLen characters (all of them when shorter).</summary>
        public static string Left(this string strValore, int intLen)
        {
            strValore = strValore ?? "";
            return strValore.Length <= intLen ? strValore : strValore.Substring(0, intLen);
        }

        /// <summary>The last intLen characters (all of them when shorter).</summary>
        public static string Right(this string strValore, int intLen)
        {
            strValore = strValore ?? "";
            return strValore.Length <= intLen ? strValore : strValore.Substring(strValore.Length - intLen);
        }
    }
}
