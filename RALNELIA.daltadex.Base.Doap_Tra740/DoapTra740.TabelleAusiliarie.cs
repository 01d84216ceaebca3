/*
 * Helper routines of the transfer class: a check that decides whether conversion may run, a loader
 * that lists the declarations of the current archive, a CF/PI length check, a cached loader for
 * one declaration's registry data, lookups into region and province tables held in memory, a
 * table-name builder for the configured database layout, a reader for the 070 record, and typed
 * wrappers over _OkCampo. The region and province lookups return empty strings, or leave their ref
 * arguments unchanged, until _LoadTabRegioni and _LoadTabProvince have filled their datasets. Both
 * loaders qualify their table names through _strPrepareTable.
 */
using System;
using System.Data;
using System.IO;

using RALNELIA.Framework.CS.Base.Serv_Utility;
using static RALNELIA.Framework.CS.Base.Serv_Utility.CommonLibrary;
using RALNELIA.Framework.CS.Base.Serv_Utility.Extensions.DataSet;

using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Pres_Utenti;

using Bridator.Framework.Base.Acda_Accesso;
using static Bridator.Framework.Base.Acda_Accesso.SQLHelper;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Serv_Utility;

using Bridator.daltadex.Base.Serv_Persistenza;

using System.Windows.Forms;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
	public partial class DoapTra740
	{
		#region Metodi Public
		
		
		/// <summary>
		/// Runs four checks in order, and each one runs only while all earlier ones passed: no
		/// FLAGCONV.TXT flag file in the archive's Tab folder, table parameters accepted by
		/// _GetTabParamOK, the selected program file existing on disk for non-external users, and a
		/// non-empty _740_001 archive.
		/// </summary>
		private bool _CheckConversione(string strTableName)
		{
			bool blnRet = true;

			// controllo flag x convertire
			if (blnRet == true)
			{
				// Only the presence of this file matters; its content is never read.
				string strPathFileFlag = _objProgram.ArchiveDrive + CommonLibrary.Path.Tab + @"\FLAGCONV.TXT";

				if (System.IO.File.Exists(strPathFileFlag))
					blnRet = false;
			}

			// verifico paramtri tabella
			if (blnRet == true)
				blnRet = _GetTabParamOK();

			// Fetched even when an earlier check already failed. Because the result is dynamic,
			// External, Drive, CompletePath and FileName are bound only at run time.
			dynamic objProg = SHRGestioneUtenti.GetProg(SHRGestioneUtenti.Procedure.Dichiarazioni,
												SHRGestioneUtenti.ProcedureAnno.Corrente,
												"");


			// verifico selezione se presente
			if (blnRet == true)
			{


				// External users skip the file check. For other users the path is Drive +
				// CompletePath + a backslash + FileName.
				if (!objProg.External && 		// non è un utente SAV
						!System.IO.File.Exists(objProg.Drive + objProg.CompletePath + @"\" + objProg.FileName))
						blnRet = false;
			}

			// verifico archivi
			if (blnRet == true)
			{
				dsAnagrafica740Prec dsTest = new dsAnagrafica740Prec();
				// An empty _740_001 table of dsAnagrafica740Prec in the TAB database makes the
				// check fail.
				if (Utils.ArchivioVuoto(dsTest._740_001.TableName, dsTest._740_001.NomeDatabase, "TAB", true))
					blnRet = false;
			}

			return blnRet;

		}


		// recupero l'elenco delle distinte da elaborare
		private void _RetElencoDich()
		{
			// Builds a SELECT over _740_001 joined to _740_088 on KeyDic = ChiavePadre, filtered
			// to the archive _strNumArc740 and ordered by TipoDich, then PrgTipoDichRed. The query
			// result replaces _dsElencoDich.
			dsAnagrafica740 objAna = new dsAnagrafica740();
			ComandiDB objDB = new ComandiDB();

			_dsElencoDich = new DataSetBase();

			SelectColumns sc = new SelectColumns();
			sc.AddColumnPrinc(objAna._740_001.KeyDicColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.KeyCodFisColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.ReddIrapColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.TipoDichColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.TipoDich_IRAPColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.TipoDichCNMColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.TipoDichSemp770Column.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.CorrIntParz770Column.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.ImpDalColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.ImpAlColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.SimulazioneColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.PrgTipoDichCNMColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.PrgTipoDichIrapColumn.ColumnName);
			sc.AddColumnPrinc(objAna._740_001.PrgTipoDichRedColumn.ColumnName);
			// PronSta belongs to the joined _740_088 table, so it is added with its table name
			// rather than as a main-table column.
			sc.AddColumn(objAna._740_088.TableName, objAna._740_088.PronStaColumn.ColumnName);

			SQLHelper sh = new SQLHelper(0, objAna._740_001.TableName, sc);

			int idxJoinPronSta = sh.NewJoinStatement(
				objAna._740_088.TableName, objAna._740_001.KeyDicColumn.ColumnName,
				objAna._740_088.ChiavePadreColumn.ColumnName);
			// The second join condition also requires equal Sys_NumArc, so a declaration only
			// joins _740_088 rows of its own archive.
			sh.AddJoinOtherCondition(idxJoinPronSta,
				objAna._740_001.Sys_NumArcColumn.ColumnName,
				objAna._740_088.Sys_NumArcColumn.ColumnName);

			sh.AddConfCampoValore("",
				objAna._740_001.TableName,
				objAna._740_001.Sys_NumArcColumn.ColumnName,
				SQLHelper.TipoConfronto.Uguale,
				_strNumArc740);
			sh.AddOrderByPrinc(objAna._740_001.TipoDichColumn.ColumnName);
			sh.AddOrderByPrinc(objAna._740_001.PrgTipoDichRedColumn.ColumnName);


			_dsElencoDich = objDB.EseguiAggregazione(objAna._740_001.NomeDatabase, sh.CreateSQL());

		}

		
		
		
		// verifico se il CF/PI e valido
		private bool _CheckCF_PI(string strCodFis, out int intNumMsg)
		{
			// Only a 17-character input is checked. Its first 16 characters, trimmed, must be 11
			// characters starting with a digit, or 16 characters starting with a non-digit.
			// Example: "12345678901" followed by five spaces and "X" trims to "12345678901", whose
			// first character is a digit and whose length is 11, so the method returns true. Any
			// other input length sets intNumMsg to 3 and returns false.
			string strX = "";
			intNumMsg = 0;
			bool blnCheckOK = false;

			// verifiche CF
			if (strCodFis.Length == 17)
				strX = strCodFis.Left(16).Trim();
			else
			{
				// errore
				intNumMsg = 3;
				return false;
			}

			if (strX.Length > 0)
			{
				// verifico se è numerico
				short x;
				// Only the first character decides which length rule applies.
				if (short.TryParse(strX.Left(1), out x) == true)
				{
					// partita iva
					if (strX.Length == 11)
						return true;
					else
						// errore
						intNumMsg = 3;
				}
				else
				{
					// verifica cf
					if (strX.Length == 16)
						return true;
					else
						// errore
						intNumMsg = 3;
				}
			}

			// Reached only when no rule matched. The result is false; intNumMsg is 3, or stays 0
			// when the first 16 characters were all blank.
			return blnCheckOK;
		}

		#endregion

		#region archivio fisico

		
		/// <summary>
		/// dsAnagrafica740 acts as a cache across calls. If the KeyDic/Sys_NumArc pair is already
		/// in _740_001, the method only repositions the current records. Otherwise it loads the
		/// hierarchy for that pair, merges it into the cache and then repositions.
		/// </summary>
		private void _GetDsAnagrafica(string strKeyDic, string strNumArc)
		{
			if (dsAnagrafica740 != null)
			{
				if (dsAnagrafica740._740_001.FindByKey(strKeyDic, strNumArc) != null)
				{
					_SetCurrRecordsAna(dsAnagrafica740, strKeyDic, strNumArc);
					return;
				}
			}
			else
				dsAnagrafica740 = new dsAnagrafica740();

			dsAnagrafica740 objDs = new dsAnagrafica740();
			Conditions cond = new Conditions();
			cond.AddNewCondition("", objDs._740_001.TableName, objDs._740_001.KeyDicColumn.ColumnName, "=", strKeyDic);
			cond.AddNewCondition("AND", objDs._740_001.TableName, objDs._740_001.Sys_NumArcColumn.ColumnName, "=", strNumArc);

			objDs = (dsAnagrafica740)AcdaGenerico.FindByGerarchico(objDs, objDs._740_001.TableName, cond);

			// Merging instead of assigning keeps declarations loaded by earlier calls in the
			// cache.
			dsAnagrafica740 = (dsAnagrafica740)GestioneDataSet.EseguiMerge(dsAnagrafica740, objDs);

			_SetCurrRecordsAna(dsAnagrafica740, strKeyDic, strNumArc);

		}

		#endregion

		#region tabelle ausiliarie

		/// <summary>
		/// carica la tabella delle regioni
		/// </summary>
		private void _LoadTabRegioni()
		{
			// _strPrepareTable may prefix the database name, so the same statement works with one
			// shared database or with separate databases.
			string strSql = "SELECT * FROM " + _strPrepareTable("ITBD2004TAB", "T130Regioni");

			ComandiDB objDB = new ComandiDB();
			// With a single database every query goes to NomeDbUnico; otherwise it goes to
			// ITBD2004TAB.
			string strNomeDB = _objDbConfig.DbUnico ? _objDbConfig.NomeDbUnico : "ITBD2004TAB";
			_dsT130Regioni = objDB.EseguiAggregazione(strNomeDB, strSql);
		}

		/// <summary>
		///  ritorna decodifica regione data la chiave
		/// </summary>
		/// <param name="strCodReg"></param>
		/// <returns></returns>
		private string _RetDesRegione(string strCodReg)
		{
			// Returns an empty string if the region table is not loaded or has no rows, and also
			// if no row has T130_NumeroRegione equal to strCodReg. When several rows match, the
			// first one wins.
			if (_dsT130Regioni == null || _dsT130Regioni.Tables.Count == 0 || _dsT130Regioni.Tables[0].Rows.Count == 0)
				return "";

			string strDesReg = "";
			// The code is quoted in the DataTable filter expression, so the column is compared as
			// text.
			string strFilter = string.Format("T130_NumeroRegione = '{0}'", strCodReg);
			DataRow[] arrRows = _dsT130Regioni.Tables[0].Select(strFilter);

			if (arrRows != null && arrRows.Length != 0)
				strDesReg = arrRows[0]["T130_Descrizione"].ToString();

			return strDesReg;

		}

		/// <summary>
		/// carica la tabella delle province
		/// </summary>
		private void _LoadTabProvince()
		{
			string strSql = "SELECT * FROM " + _strPrepareTable("ITBD2004TAB", "T181Province");

			ComandiDB objDB = new ComandiDB();
			string strNomeDB = _objDbConfig.DbUnico ? _objDbConfig.NomeDbUnico : "ITBD2004TAB";
			_dsT181Province = objDB.EseguiAggregazione(strNomeDB, strSql);

		}


		/// <summary>
		///  ritorna decodifica provincia data la chiave
		/// </summary>
		/// <param name="strProv"></param>
		/// <returns></returns>
		private string _RetDatiProvincia(string strProv)
		{
			// Works like _RetDesRegione but is keyed by PK_CodiceProvincia and returns
			// T181_Descrizione.
			if (_dsT181Province == null || _dsT181Province.Tables.Count == 0 || _dsT181Province.Tables[0].Rows.Count == 0)
				return "";

			string strDescr = "";
			string strFilter = string.Format("PK_CodiceProvincia = '{0}'", strProv);
			DataRow[] arrRows = _dsT181Province.Tables[0].Select(strFilter);

			if (arrRows != null && arrRows.Length != 0)
				strDescr = arrRows[0]["T181_Descrizione"].ToString();

			return strDescr;
		}

		/// <summary>
		/// Needs both tables loaded; otherwise it returns and leaves both ref values unchanged. The
		/// province row supplies two codes: T181_CodRegNum is returned in strCodReg, and
		/// T181_CodRegColl is used to find the region whose T130_Descrizione goes to strDesReg. If
		/// the province is not found, strCodReg stays as passed and the region lookup runs with an
		/// empty code.
		/// </summary>
		private void _RetDatiRegione(string strProvincia, ref string strCodReg, ref string strDesReg)
		{
			string strCodReg1 = "";
			if (_dsT181Province == null || _dsT181Province.Tables.Count == 0 || _dsT181Province.Tables[0].Rows.Count == 0)
				return;

			if (_dsT130Regioni == null || _dsT130Regioni.Tables.Count == 0 || _dsT130Regioni.Tables[0].Rows.Count == 0)
				return;

			string strFilter = string.Format("PK_CodiceProvincia = '{0}'", strProvincia);
			DataRow[] arrRows = _dsT181Province.Tables[0].Select(strFilter);

			if (arrRows != null && arrRows.Length != 0)
			{
				strCodReg = arrRows[0]["T181_CodRegNum"].ToString();
				strCodReg1 = arrRows[0]["T181_CodRegColl"].ToString();
			}

			// This lookup matches PK_CodiceRegione, not the T130_NumeroRegione column that
			// _RetDesRegione uses.
			strFilter = string.Format("PK_CodiceRegione = '{0}'", strCodReg1);
			arrRows = _dsT130Regioni.Tables[0].Select(strFilter);

			if (arrRows != null && arrRows.Length != 0)
				strDesReg = arrRows[0]["T130_Descrizione"].ToString();

			return;
		}

		#endregion

		
		#region altre routines

		/// <summary>
		/// ritorna il nome della tabella da usare per le select
		/// </summary>
		/// <param name="strDatabase"></param>
		/// <param name="strTable"></param>
		/// <returns></returns>
		internal string _strPrepareTable(string strDatabase, string strTable)
		{
			// Example: with separate databases on SQL Server, ("ITBD2004TAB", "T130Regioni") gives
			// "[ITBD2004TAB]..T130Regioni", and the double dot leaves the schema to the server
			// default. Every other configuration returns the bare table name.
			string strPrepTable = "";

			// se l'installazione è su sql ogni tabella ha un proprio DB 
			if (!_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.SqlServer)
			{
				strPrepTable = "[" + strDatabase + "]..";
			}
			else if ((_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.Access)
				|| (_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.MySql))
			{
				strPrepTable = "";
			}

			return strPrepTable + strTable;
		}

		/// <summary>
		/// Reads the _740_070 row whose ChiavePadre is "070". If there is none, it returns a new
		/// detached row carrying that key, which is not added to its table here. In both cases
		/// AreaUpd is set to false before returning.
		/// </summary>
		private ds740_070._740_070Row _RdTab070()
		{
			ds740_070._740_070Row drRet;

			ds740_070 dsx = new ds740_070();
			Conditions cond = new Conditions();
			cond.AddNewCondition("", dsx._740_070.TableName, dsx._740_070.ChiavePadreColumn.ColumnName, "=", "070");
			dsx = (ds740_070)AcdaGenerico.FindBySingola(dsx, dsx._740_070.TableName, cond);

			if (dsx._740_070.Count == 0)
			{
				drRet = dsx._740_070.New_740_070Row();
				drRet.ChiavePadre = "070";
				drRet.AreaUpd = false;
			}
			else
			{
				drRet = dsx._740_070[0];
				drRet.AreaUpd = false;
			}

			return drRet;
		}

		#region casting di OkCampo

		/// <summary>
		/// Converte value effettuando un casting a string
		/// </summary>
		/// <param name="drRD"></param>
		/// <param name="dcRD"></param>
		/// <returns></returns>
		private string OkCampoString(DataRow drRD, DataColumn dcRD)
		{
			// Each typed wrapper passes the matching TypeCode to _OkCampo and unboxes the result.
			// Unboxing throws InvalidCastException if the boxed value is of a different type.
			return (string)_OkCampo(TypeCode.String, drRD, dcRD);
		}
		/// <summary>
		/// Converte value effettuando un casting a short
		/// </summary>
		/// <param name="drRD"></param>
		/// <param name="dcRD"></param>
		/// <returns></returns>
		private short OkCampoShort(DataRow drRD, DataColumn dcRD)
		{
			return (short)_OkCampo(TypeCode.Int16, drRD, dcRD);
		}

		/// <summary>
		/// Converte value effettuando un casting a int
		/// </summary>
		/// <param name="drRD"></param>
		/// <param name="dcRD"></param>
		/// <returns></returns>
		private int OkCampoInt(DataRow drRD, DataColumn dcRD)
		{
			return (int)_OkCampo(TypeCode.Int32, drRD, dcRD);
		}

		/// <summary>
		/// Converte value effettuando un casting a long
		/// </summary>
		/// <param name="drRD"></param>
		/// <param name="dcRD"></param>
		/// <returns></returns>
		private long OkCampoLong(DataRow drRD, DataColumn dcRD)
		{
			return (long)_OkCampo(TypeCode.Int64, drRD, dcRD);
		}

		/// <summary>
		/// Converte value effettuando un casting a decimal
		/// </summary>
		/// <param name="drRD"></param>
		/// <param name="dcRD"></param>
		/// <returns></returns>
		private decimal OkCampoDecimal(DataRow drRD, DataColumn dcRD)
		{
			return (decimal)_OkCampo(TypeCode.Decimal, drRD, dcRD);
		}

		#endregion
		
		#endregion
	}
}
