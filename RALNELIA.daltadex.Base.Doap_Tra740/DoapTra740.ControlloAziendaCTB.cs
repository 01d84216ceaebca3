/*
 * Returns the company code linked to the declarant's KeyCodFis in the ContabGen databases, or an
 * empty string. _ExtCercaDichCTB first applies a series of gates: the components must be present,
 * the code must be filled, the ContabGen procedure must be shown, enabled and have an existing
 * folder, and its table or database must exist. Only then does _ExtCercaCTB query the registry
 * joined to T001Aziende, and _ControlloAziendaCTB checks that company's previous-year period row.
 * Each query keeps its DataSet in a field, so later calls reuse the first result. _GetTabParamOK
 * separately reads one flag from table 740_070.
 */
using System;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.daltadex.Base.Serv_Persistenza;
using RALNELIA.Framework.CS.Base.Serv_Utility;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Serv_Utility;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
	public partial class DoapTra740
	{
		/// <summary>
		/// Each gate runs only if the ones before it passed, so the dynamic ContabGen checks and
		/// the database probes are skipped as soon as one fails.
		/// </summary>
		private string _ExtCercaDichCTB()
		{
			string strRet = "";
			bool blnIsOk = true;

			// le DLL non sono sul PC
			if ((_clsNet == null)) return "";

			if (blnIsOk) blnIsOk = (_drAnagragrafica740.KeyCodFis.Trim().Length > 0);

			dynamic objProg = SHRGestioneUtenti.GetProg(SHRGestioneUtenti.Procedure.ContabGen);

			if (blnIsOk)
			{
				// Accepts a program that is shown and neither rooted nor external, or an external
				// program when _shrFormCount is greater than 2.
				blnIsOk = (objProg.Show && !objProg.PathRoot && !objProg.External) || (objProg.External && _shrFormCount > 2);
			}

			if (blnIsOk)
			{
				blnIsOk = SHRGestioneUtenti.ProgUtenteAbilitato(SHRGestioneUtenti.Procedure.ContabGen);
			}

			if (blnIsOk)
			{
				string strPath = objProg.Drive + objProg.CompletePath;
				blnIsOk = RALNELIA.Framework.CS.Base.Serv_Utility.Utils.QppDirExist(strPath);
			}

			if (blnIsOk)
			{
				// With a single database, the T001Aziende table is looked for inside it; otherwise
				// the separate ITCONTABTAB database must exist.
				if (_objDbConfig.DbUnico)
				{
					blnIsOk = AcdaDataBase.ExistTable("T001Aziende", _objDbConfig.NomeDbUnico);
				}
				else
				{
					blnIsOk = AcdaDataBase.ExistDataBase("ITCONTABTAB");
				}
				
				if (blnIsOk)
				{
					strRet = _ExtCercaCTB();
				}
			}

			return strRet;
		}

		/// <summary>
		/// Returns PK_CodiceAzienda only when exactly one registry row matches and
		/// _ControlloAziendaCTB accepts it. No match or several matches give an empty string.
		/// </summary>
		private string _ExtCercaCTB()
		{
			string strRet = "";
			string strSQL;
			bool blnIsOk = true;
			// Padding to 17 characters makes the first 16 the tax code and the 17th the
			// A001_SubIns filter. For example, a 16-character code gets a trailing blank, which
			// selects rows whose A001_SubIns is blank or NULL.
			string strCodFis = _drAnagragrafica740.KeyCodFis.PadRight(17);

			//anagrafica in contab
			if (_dsResult_ExtCercaCTB == null)
			{
				strSQL =
					"SELECT TabAna.*, TabCtb.* " +
					"FROM " +
					_PrepareTable(@"ITANAGRAARC","A001DatiAnagrafica") + " AS TabAna " +
					"INNER JOIN " +
					_PrepareTable(@"ITCONTABTAB", "T001Aziende") + " AS TabCtb ON TabAna.PK_NumIdAna = TabCtb.T001_NumIdAna " +
					"WHERE TabAna.A001_CodFis = '" + strCodFis.Left(16).Replace("'", "''") + "' ";

				if (strCodFis.Right(1) != " ")
					strSQL += "AND TabAna.A001_SubIns = '" + strCodFis.Right(1).Replace("'", "''") + "'";
				else
					strSQL += "AND (TabAna.A001_SubIns = ' ' OR TabAna.A001_SubIns IS NULL)";
				
				// The result stays in _dsResult_ExtCercaCTB, and while that field is not null this
				// query is not run again.
				_dsResult_ExtCercaCTB =
					new ComandiDB().EseguiAggregazione(_objDbConfig.DbUnico ? _objDbConfig.NomeDbUnico : "ITANAGRAARC", strSQL);
			}
			if (_dsResult_ExtCercaCTB == null || _dsResult_ExtCercaCTB.Tables.Count == 0 || _dsResult_ExtCercaCTB.Tables[0].Rows.Count == 0)
				blnIsOk = false;

			if (blnIsOk)
				blnIsOk = (_dsResult_ExtCercaCTB.Tables[0].Rows.Count == 1);

			if (blnIsOk)
			{
				strRet = _dsResult_ExtCercaCTB.Tables[0].Rows[0]["PK_CodiceAzienda"].ToString();
				if (!_ControlloAziendaCTB(strRet))
					strRet = "";
			}

			return strRet;
		}

		/// <summary>
		/// Accepts the company only if all of these hold: exactly one A050Esercizi period ends
		/// within the year Anno_Prec, its A050_ExpAutoSC is true, and its A050_Modello is "4". When
		/// the relevant export date is filled in, _CheckDataOraVar must also accept it against the
		/// stored accounting variation date and time.
		/// </summary>
		private bool _ControlloAziendaCTB(string strAzienda)
		{
			//ctrl che il soc.produca ist. prec.
			//e se l'esportazione produce i dati contabili controllo il modello(4)
			//e il periodo di formazione dati
			bool blnIsOk = true;
			string strSQL;

			if (_dsResult_ControlloAziendaCTB == null)
			{
				// In single-database mode the table is shared by all companies, so Pk_IdArc
				// restricts it to this one.
				strSQL =
					"SELECT A050_ExpAutoSC, A050_Modello, A050_ExpExecuteCIData, A050_ExpAutoSCData " +
					"FROM " +
					_PrepareTable(@"ITCONTABARC-" + strAzienda, "A050Esercizi") + " AS Tab50 " +
					"WHERE Tab50.A050_DataFine >= " + _PrepareDate("01/01/" + CommonLibrary.Ambient.Anno_Prec) +
					" AND Tab50.A050_DataFine <= " + _PrepareDate("31/12/" + CommonLibrary.Ambient.Anno_Prec) +
					 (_objDbConfig.DbUnico ? " AND Tab50.Pk_IdArc = " + strAzienda : "");
				
				_dsResult_ControlloAziendaCTB = new ComandiDB().
					EseguiAggregazione(_objDbConfig.DbUnico ? _objDbConfig.NomeDbUnico : "ITCONTABARC-" + strAzienda, strSQL);
			}
			if (_dsResult_ControlloAziendaCTB == null || _dsResult_ControlloAziendaCTB.Tables.Count == 0 || _dsResult_ControlloAziendaCTB.Tables[0].Rows.Count == 0)
				blnIsOk = false;

			if (blnIsOk)
				blnIsOk = (_dsResult_ControlloAziendaCTB.Tables[0].Rows.Count == 1);

			if (blnIsOk)
				blnIsOk = _dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A050_ExpAutoSC"] as bool? == true;

			if (blnIsOk)
			{
				//modello IST(4 in anag)
				blnIsOk = (_dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A050_Modello"].ToString() == "4");
			}

			if (blnIsOk)
			{
				// When ChkLst_TraImpCalc is 2, the check compares against A050_ExpExecuteCIData;
				// any other value uses A050_ExpAutoSCData.
				if (_drQuadriCompilati740.ChkLst_TraImpCalc == 2)//3 bil +95
				{
					string dataString = _dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A050_ExpExecuteCIData"].ToString();
					// A blank or DBNull date leaves blnIsOk true, so the company is accepted
					// without the date comparison.
					if (!string.IsNullOrEmpty(dataString.Trim()))
					{
						if ((DateTime)(_dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A050_ExpExecuteCIData"])  > DateTime.MinValue)
							blnIsOk = _CheckDataOraVar((DateTime)(_dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A050_ExpExecuteCIData"]), _drQuadriCompilati740.Var_DataContab, _drQuadriCompilati740.Var_OraContab);
					}
				}
				else //entramb
				{
					string dataString = _dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A050_ExpAutoSCData"].ToString();
					if (!string.IsNullOrEmpty(dataString.Trim()))
					{
						if ((DateTime)(_dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A050_ExpAutoSCData"])  > DateTime.MinValue)
							blnIsOk = _CheckDataOraVar((DateTime)(_dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A050_ExpAutoSCData"]), _drQuadriCompilati740.Var_DataContab, _drQuadriCompilati740.Var_OraContab);
					}
				}
			}

			return blnIsOk;
		}
		/// <summary>
		/// True se non ci sono data e ora di correzione obbligatoria	
		/// </summary>
		/// <returns>bool</returns>
		private static bool _GetTabParamOK()
		{
			// Reads CheckConversione from the first row of 740_070, so the table needs at least
			// one row. DBNull counts as 0, which means the method returns true when the flag is
			// null or zero.
			short shrRet = 0;
			ds740_070 ds = new ds740_070();

			SQLHelper.SelectColumns objColumns = new SQLHelper.SelectColumns();
			objColumns.AddColumnPrinc(ds._740_070.CheckConversioneColumn.ColumnName);

			DataSetBase ds740070 = new ComandiDB().
				EseguiAggregazione(ds._740_070.NomeDatabase, new global::Bridator.Framework.Base.Acda_Accesso.SQLHelper(0, ds._740_070.TableName, objColumns).CreateSQL());

			if (ds740070.Tables[0].Rows[0][0] != DBNull.Value)
				shrRet = (short) ds740070.Tables[0].Rows[0][0];

			return (shrRet == 0);
		}
	}
}
