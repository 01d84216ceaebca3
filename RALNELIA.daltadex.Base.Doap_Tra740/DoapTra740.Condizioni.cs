/*
 * Supports the rest of DoapTra740 with value conversion, record filters, deletion of child rows
 * and loading of a DLL at run time. Cell values read from a DataRow are converted to the type a
 * target field expects, and DBNull or blank input becomes 0 or an empty string. The two filter
 * builders and the delete helper all read KeyDic and Sys_NumArc from _drAnagragrafica740, so that
 * row must be set before any of them runs. A class in an external DLL can be created by reflection
 * from a file path, and one such class is run on a thread-pool task.
 */
using System;
using System.Data;
using RALNELIA.Framework.CS.Base.Serv_Utility;
using Bridator.daltadex.Base.Serv_Persistenza;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Acda_AccessoBase;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Microsoft.CSharp.RuntimeBinder;
using System.Threading.Tasks;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
    public partial class DoapTra740
    {
        /// <summary>
        /// Origin code stored in the Provenienza column: _QuaRS_Obblighi writes CTB_Terzi on new
        /// 079 rows, and _AzzeraFigliQua deletes only rows with that value.
        /// </summary>
        enum Provenienza
        {
            CTB_Quatelor = 0,
            CTB_Terzi = 1
        };

        enum Modalita
        {
            Inserimento = 0,
            Variazione = 1
        }

        /// <summary>
        /// Reads column dcRD of drRD and converts it toward objTypeWR. String cells are parsed with
        /// the Calcoli Val helpers, DBNull in a numeric column becomes 0, and boolean and date
        /// cells become strings through Tracont. A Decimal source is then narrowed to the integer
        /// width asked for. Example: a Decimal cell 12.6 with objTypeWR Int32 passes the first
        /// switch unchanged, and Convert.ToInt32 gives 13.
        /// </summary>
        private object _OkCampo(TypeCode objTypeWR, DataRow drRD, DataColumn dcRD)
        {
            string strColumnName = dcRD.ColumnName;
            Object ObjVal = drRD[strColumnName];
            TypeCode objTypeRD = Type.GetTypeCode(dcRD.DataType);

            switch (objTypeRD)
            {
                case TypeCode.String:
                    switch (objTypeWR)
                    {
                        case TypeCode.Int16:
                            ObjVal = Calcoli.ValShort(ObjVal.ToString().Trim());
                            break;
                        case TypeCode.Int32:
                            ObjVal = Calcoli.ValInt(ObjVal.ToString().Trim());
                            break;
                        case TypeCode.Int64:
                            ObjVal = Calcoli.ValLong(ObjVal.ToString().Trim());
                            break;
                        case TypeCode.Decimal:
                            ObjVal = Calcoli.Val(ObjVal.ToString().Trim());
                            break;
                        case TypeCode.Boolean:
                            ObjVal = Calcoli.ValBool(ObjVal.ToString().Trim());
                            break;
                    }
                    // This runs after parsing, so a result that prints as empty returns "". A
                    // DBNull string cell also ends here, because its ToString is empty.
                    if (ObjVal.ToString().Trim() == "")
                        return "";
                    break;
                case TypeCode.Int16:
                case TypeCode.Int32:
                case TypeCode.Int64:
                case TypeCode.Decimal:
                    // A null number returns 0 at once and skips the Decimal narrowing below.
                    if (ObjVal == System.DBNull.Value)
                        return 0;
                    break;
                case TypeCode.Boolean:
                    if (ObjVal == System.DBNull.Value)
                        return "";
                    // The bool is rendered through Tracont.OkBarr, and an empty rendering returns
                    // "".
                    ObjVal = Tracont.OkBarr((bool)ObjVal);
                    if (ObjVal.ToString() == "")
                        return "";
                    break;
                case TypeCode.DateTime:
                    // DBNull prints as empty, so a null date returns "" before the DateTime cast,
                    // which would otherwise throw.
                    if (ObjVal.ToString() == "")
                        return "";
                    ObjVal = Tracont.DateTimeToString((DateTime)ObjVal);
                    break;
            }
            // Only Decimal sources are narrowed. Convert rounds to the nearest integer and throws
            // OverflowException if the value does not fit the target width.
            if (objTypeRD == TypeCode.Decimal) // Forza conversione 
                if (objTypeWR != objTypeRD)
                    switch (objTypeWR)
                    {
                        case TypeCode.Int16:
                            ObjVal = Convert.ToInt16(ObjVal);
                            break;
                        case TypeCode.Int32:
                            ObjVal = Convert.ToInt32(ObjVal);
                            break;
                        case TypeCode.Int64:
                            ObjVal = Convert.ToInt64(ObjVal);
                            break;
                   }
            return ObjVal;
        }



        /// <summary>
        /// Logs message 22 with the column's ExtDescrizioneOrg description when Valore is not &gt;=
        /// 0, and returns Valore unchanged in every case. The comparison is bound at run time, so
        /// Valore must be of a type that can be compared with an int.
        /// </summary>
        private object _CheckValNeg(Object Valore, DataColumn dc)
        {
            if (!((dynamic)Valore >= 0))
            {
                _Message(_swFileLog, _strCurrDich740, 22, "Q", _strCurrCodFis, "", dc.ExtendedProperties["ExtDescrizioneOrg"].ToString());
            }
            return Valore;
        }


        /// <summary>
        /// Builds the same filter in two forms: a Conditions object for the database load and a
        /// filter string for rows already in memory. Both match ChiavePadre to KeyDic and
        /// Sys_NumArc to the current archive number.
        /// </summary>
        private void _PrepareCondition(String strTableName, out Conditions objConditions, out String strQuery4Ds)
        {
            objConditions = new Conditions();
            objConditions.AddNewCondition("", strTableName, "ChiavePadre", " = ", _drAnagragrafica740.KeyDic);
            objConditions.AddNewCondition("AND", strTableName, "Sys_NumArc", " = ", _drAnagragrafica740.Sys_NumArc);
            strQuery4Ds = String.Format("ChiavePadre='{0}' AND Sys_NumArc='{1}'", _drAnagragrafica740.KeyDic, _drAnagragrafica740.Sys_NumArc);
        }
        /// <summary>
        /// Works like _PrepareCondition but for child tables, matching ChiavePadreDic instead of
        /// ChiavePadre.
        /// </summary>
        private void _PrepareConditionSon(String strTableName, out Conditions objConditions, out String strQuery4Ds)
        {
            objConditions = new Conditions();
            objConditions.AddNewCondition("", strTableName, "ChiavePadreDic", " = ", _drAnagragrafica740.KeyDic);
            objConditions.AddNewCondition("AND", strTableName, "Sys_NumArc", " = ", _drAnagragrafica740.Sys_NumArc);
            strQuery4Ds = String.Format("ChiavePadreDic='{0}' AND Sys_NumArc='{1}'", _drAnagragrafica740.KeyDic, _drAnagragrafica740.Sys_NumArc);
        }

        /// <summary>
        /// Deletes from the database the child rows of table intTab for the current declaration.
        /// Only 818 is mapped: it targets table 740_079 under parent key 035 and removes only rows
        /// whose Provenienza is CTB_Terzi.
        /// </summary>
        private void _AzzeraFigliQua(int intTab, int intTipoEnte = 0)
        {
            string strTabella = "";
            string strChiaveCustom = "";
            string strChiavePadreCustom = "";
            string strNomeDb = "";
            switch (intTab)
            {
                case 818:
                    strTabella = (new ds740_079())._740_079.TableName;
                    strNomeDb = (new ds740_079())._740_079.NomeDatabase;
                    strChiavePadreCustom = "035";
                    strChiaveCustom = "079";
                    break;
            }
            var objSqlSelector = new SQLHelper(0, strTabella);
            objSqlSelector.Delete = true;
            objSqlSelector.AddConfCampoPrincValore("", "ChiavePadreDic", SQLHelper.TipoConfronto.Uguale, _drAnagragrafica740.KeyDic);
            objSqlSelector.AddConfCampoPrincValore("AND ", "ChiavePadreCustom", SQLHelper.TipoConfronto.Uguale, strChiavePadreCustom);
            objSqlSelector.AddConfCampoPrincValore("AND ", "ChiaveCustom", SQLHelper.TipoConfronto.Uguale, strChiaveCustom);
            objSqlSelector.AddConfCampoPrincValore("AND ", "Sys_NumArc", SQLHelper.TipoConfronto.Uguale, _drAnagragrafica740.Sys_NumArc);
            switch (intTab)
            {
                case 818:
                    objSqlSelector.AddConfCampoPrincValore("AND ", "Provenienza", SQLHelper.TipoConfronto.Uguale, (int)Provenienza.CTB_Terzi);
                    break;
            }
            var objClDB = new ComandiDB();
            objClDB.EseguiCommand(strNomeDb, objSqlSelector.CreateSQL());
        }

        /// <summary>
        /// Loads the assembly at strPathAndNameDll and uses the part of its full name before the
        /// first comma as the namespace. For example, an assembly named Foo gives the type
        /// Foo.DoapTraImpMini. It then calls that type's constructor with args. Any failure shows a
        /// message box and returns null, so callers must check for null.
        /// </summary>
        private object _IstanceOf(string strPathAndNameDll, string strClassName, object[] args)
        {
            Assembly objAssembly = null;
            Type type = null;
            Object objectDLL = null;
            string strDllName = "";
            try
            {
                objAssembly = Assembly.LoadFrom(strPathAndNameDll);
                strDllName = objAssembly.FullName.Split(',')[0];
                type = objAssembly.GetType(strDllName + "." + strClassName);
                objectDLL = Activator.CreateInstance(type, args);
            }
            catch (Exception e)
            {
                MessageBox.Show("Caricamento: " + strPathAndNameDll + " Fallito: " + e.Message);
            }
            finally
            {
                objAssembly = null;
                type = null;
            }
            return objectDLL;
        }

        /// <summary>
        /// Runs the imported class on a thread-pool task. It creates DoapTraImpMini with
        /// _objDbConfig and calls TraImpMini through dynamic binding, passing this module's
        /// HINSTANCE and a seven-entry array. That array holds an empty slot 0, aCommandLine slots
        /// 1 to 4 and 6, and a fixed "1" in slot 5, so aCommandLine needs at least seven entries.
        /// </summary>
        private Task _RunTraImpMini_Async(string strPathDll, string[] aCommandLine)
        {
            return Task.Run(() =>
            {
                dynamic objDoapTraImpMini = _IstanceOf(strPathDll, "DoapTraImpMini", new object[] { _objDbConfig }); // Carica dll a runtime
                if (objDoapTraImpMini != null)
                {
                    string[] argsDLL = { "", aCommandLine[1], aCommandLine[2], aCommandLine[3], aCommandLine[4], "1", aCommandLine[6] };
                    objDoapTraImpMini.TraImpMini(argsDLL, Marshal.GetHINSTANCE(typeof(DoapTra740).Module));
                }
            });
        }

    }
}
