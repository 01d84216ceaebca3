/*
 * Imports one fixed-layout file per quadro into a temporary table and copies each row into its
 * declaration. _TrasQuadri loads the file, takes from each row a 17-character key, the period and
 * the simulation flag, then asks _RecuperoDichiarazione for the target declaration. New
 * declarations are only logged. Existing declarations, when allowed, are optionally locked,
 * wrapped in a ColorId session and passed to the writer for that quadro; afterwards update data
 * and a log message are written. _QuaACPadre and _QuaACFiglio fill the parent _740_048 and child
 * _740_049 rows, with _RetACPadreNewRow and _RetACFiglioNewRow building their keys.
 */
using System;
using System.Data;
using System.IO;
using System.Windows.Forms;

using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Pres_Utenti;

using RALNELIA.Framework.CS.Base.Serv_Utility;

using RALNELIA.daltadex.Base.Serv_PerSysTracont;

using Bridator.daltadex.Base.Serv_Persistenza;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
	public partial class DoapTra740
	{
		#region [WRITE XML EP]
		/// <summary>
		/// strDirFile and strNameFile are joined with no separator between them. bolLockUpdate
		/// turns on record locking and the registry update, and strProsp is only passed to
		/// FillRfQuadro.
		/// </summary>
		private void _TrasQuadri(
			StreamWriter swFileLog,
			string strDirFile,
			string strNameFile,
			string strTableName,
			bool bolLockUpdate,
			string strProsp)
		{
			string FNAME = strDirFile + strNameFile;
			// The rows are loaded into _dsTmpTraPF under strTableName. The casts in the switch
			// below throw if that table's row type does not match strNameFile.
			Tracont.FileAsciiToDs(_dsTmpTraPF, FNAME, strTableName);
			foreach (DataRow dr in _dsTmpTraPF.Tables[strTableName].Rows)
			{
				string strQua = "";
				string strCodFis = "";

				short shrTipoDichiarazione = 0;

				// Both flags are set through ref by _RecuperoDichiarazione.
				bool bolCanUpdAll = false;
				bool bolCanDelPrecedenti = false;

				Modalita eMod;
				// Each case sets a two-character quadro label for the log and reads the same five
				// fields from its own typed row. An unknown strNameFile leaves strQua and
				// strCodFis empty, and the period fields keep their values from the previous row.
				switch (strNameFile)
				{
					case "740-E":
						strQua = "E ";

						dsTmpTraPF.X802RERow X802RERow = (dsTmpTraPF.X802RERow)(dr);
						// TrimStart with an empty array removes leading white space. The code is
						// then padded to 16 characters and the sub-insert to 1; for example "ABC"
						// and "1" give "ABC", 13 spaces, then "1".
						strCodFis = 
							X802RERow.X802_CodFis.TrimStart(new char[]{}).PadRight (16) +
							X802RERow.X802_SubIns.PadRight (1);
						_strIniEs = Tracont.DateTimeToString (X802RERow.X802_ImpDal);
						_strFinEs = Tracont.DateTimeToString (X802RERow.X802_ImpAl);
						// The simulation flag is stored as "X" or as a single space.
						_strSimulazione = X802RERow.X802_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X802RERow.X802_TipoDich);
						break;

					case "740-G":
						strQua = "G ";

						dsTmpTraPF.X803RGRow X803RGRow =(dsTmpTraPF.X803RGRow)(dr);
						strCodFis = 
							X803RGRow.X803_CodFis.TrimStart (new char[]{}).PadRight (16) +
							X803RGRow.X803_SubIns.PadRight (1);
						_strIniEs = Tracont.DateTimeToString (X803RGRow.X803_ImpDal);
						_strFinEs = Tracont.DateTimeToString (X803RGRow.X803_ImpAl);
						_strSimulazione = X803RGRow.X803_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X803RGRow.X803_TipoDich);
						break;

					case "740-F":
						strQua = "F ";

						dsTmpTraPF.X804RFRow X804RFRow =(dsTmpTraPF.X804RFRow)(dr);
						strCodFis = 
							X804RFRow.X804_CodFis.TrimStart (new char[]{}).PadRight (16) +
							X804RFRow.X804_SubIns.PadRight (1);
						_strIniEs = Tracont.DateTimeToString (X804RFRow.X804_ImpDal);
						_strFinEs = Tracont.DateTimeToString (X804RFRow.X804_ImpAl);
						_strSimulazione = X804RFRow.X804_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X804RFRow.X804_TipoDich);
						break;

					case "740-AC1":
						strQua = "C1";

						dsTmpTraPF.X807AC1Row X807AC1Row =(dsTmpTraPF.X807AC1Row)(dr);
						strCodFis =
							X807AC1Row.X807_CodFis.TrimStart(new char[] { }).PadRight(16) +
							X807AC1Row.X807_SubIns.PadRight(1);
						_strIniEs = Tracont.DateTimeToString(X807AC1Row.X807_ImpDal);
						_strFinEs = Tracont.DateTimeToString(X807AC1Row.X807_ImpAl);
						_strSimulazione = X807AC1Row.X807_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X807AC1Row.X807_TipoDich);
						break;

					case "740-AC2":
						strQua = "C2";

						dsTmpTraPF.X808AC2Row X808AC2Row = (dsTmpTraPF.X808AC2Row)(dr);
						strCodFis =
							X808AC2Row.X808_CodFis.TrimStart(new char[] { }).PadRight(16) +
							X808AC2Row.X808_SubIns.PadRight(1);
						_strIniEs = Tracont.DateTimeToString(X808AC2Row.X808_ImpDal);
						_strFinEs = Tracont.DateTimeToString(X808AC2Row.X808_ImpAl);
						_strSimulazione = X808AC2Row.X808_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X808AC2Row.X808_TipoDich);
						break;

					case "740-EC":
						strQua = "EC";

						dsTmpTraPF.X810ECRow X810ECRow = (dsTmpTraPF.X810ECRow)(dr);
						strCodFis =
							X810ECRow.X810_CodFis.TrimStart(new char[] { }).PadRight(16) +
							X810ECRow.X810_SubIns.PadRight(1);
						_strIniEs = Tracont.DateTimeToString(X810ECRow.X810_ImpDal);
						_strFinEs = Tracont.DateTimeToString(X810ECRow.X810_ImpAl);
						_strSimulazione = X810ECRow.X810_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X810ECRow.X810_TipoDich);
						break;

					case "740-ACC":
						// Rows from the ACC file are logged under the label RN.
						strQua = "RN";

						dsTmpTraPF.X813AccRow X813AccRow = (dsTmpTraPF.X813AccRow)(dr);
						strCodFis =
							X813AccRow.X813_CodFis.TrimStart(new char[] { }).PadRight(16) +
							X813AccRow.X813_SubIns.PadRight(1);
						_strIniEs = Tracont.DateTimeToString(X813AccRow.X813_ImpDal);
						_strFinEs = Tracont.DateTimeToString(X813AccRow.X813_ImpAl);
						_strSimulazione = X813AccRow.X813_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X813AccRow.X813_TipoDich);
						break;

					case "740-D":
						strQua = "D ";
						dsTmpTraPF.X814RDRow X814RDRow = (dsTmpTraPF.X814RDRow)(dr);
						strCodFis =
							X814RDRow.X814_CodFis.TrimStart(new char[] { }).PadRight(16) +
							X814RDRow.X814_SubIns.PadRight(1);
						_strIniEs = Tracont.DateTimeToString(X814RDRow.X814_ImpDal);
						_strFinEs = Tracont.DateTimeToString(X814RDRow.X814_ImpAl);
						_strSimulazione = X814RDRow.X814_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X814RDRow.X814_TipoDich);
						break;

					case "740-LM":
						strQua = "LM";

						dsTmpTraPF.X815LMRow X815LMRow = (dsTmpTraPF.X815LMRow)(dr);
						strCodFis =
							X815LMRow.X815_CodFis.TrimStart(new char[] { }).PadRight(16) +
							X815LMRow.X815_SubIns.PadRight(1);
						_strIniEs = Tracont.DateTimeToString(X815LMRow.X815_ImpDal);
						_strFinEs = Tracont.DateTimeToString(X815LMRow.X815_ImpAl);
						_strSimulazione = X815LMRow.X815_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X815LMRow.X815_TipoDich);
						break;

					case "740-RX":
						strQua = "RX";

						dsTmpTraPF.X817RXRow X817RXRow = (dsTmpTraPF.X817RXRow)(dr);
						strCodFis =
							X817RXRow.X817_CodFis.TrimStart(new char[] { }).PadRight(16) +
							X817RXRow.X817_SubIns.PadRight(1);
						_strIniEs = Tracont.DateTimeToString(X817RXRow.X817_ImpDal);
						_strFinEs = Tracont.DateTimeToString(X817RXRow.X817_ImpAl);
						_strSimulazione = X817RXRow.X817_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X817RXRow.X817_TipoDich);
						break;

					case "740-RS":
						strQua = "RS";

						dsTmpTraPF.X818RSRow X818RSRow = (dsTmpTraPF.X818RSRow)(dr);
						strCodFis =
							X818RSRow.X818_CodFis.TrimStart(new char[] { }).PadRight(16) +
							X818RSRow.X818_SubIns.PadRight(1);
						_strIniEs = Tracont.DateTimeToString(X818RSRow.X818_ImpDal);
						_strFinEs = Tracont.DateTimeToString(X818RSRow.X818_ImpAl);
						_strSimulazione = X818RSRow.X818_Simulazione ? "X" : " ";

						shrTipoDichiarazione = Calcoli.ValShort(X818RSRow.X818_TipoDich);
						break;
				}

				// Null or empty period dates are replaced by eight spaces.
				if (string.IsNullOrEmpty(_strIniEs)) _strIniEs = new string(' ', 8);
				if (string.IsNullOrEmpty(_strFinEs)) _strFinEs = new string(' ', 8);

				_strCurrCodFis = strCodFis;
				// A false result skips the row. On true, eMod chooses between logging a new
				// declaration and updating an existing one.
				if (_RecuperoDichiarazione(swFileLog, strCodFis, strQua, shrTipoDichiarazione, out eMod, ref bolCanDelPrecedenti, ref bolCanUpdAll))
				{
					switch (eMod)
					{
						// For Inserimento only message 5 is written, with no declaration key, and
						// no data is imported.
						case Modalita.Inserimento:
							// scrivo in log
							_Message(swFileLog, "", 5, strQua, strCodFis, "", "");
							break;
						case Modalita.Variazione:
							_strCurrDich740 = _drAnagragrafica740.KeyDic;
							// The type falls back in this order: TipoDich, then TipoDich_IRAP,
							// then the file's TipoDich, then 1. Example: 0, 0 and a file value of
							// 3 give 3.
							_shrTipoDichiarazione = _drAnagragrafica740.TipoDich != 0 ? _drAnagragrafica740.TipoDich : _drAnagragrafica740.TipoDich_IRAP;
							_objDsContanier.DichCorr = _strCurrDich740;
							if (_shrTipoDichiarazione == 0) _shrTipoDichiarazione = shrTipoDichiarazione;
							if (_shrTipoDichiarazione == 0) _shrTipoDichiarazione = 1;

							// If bolCanDelPrecedenti is false, the row is only logged with message
							// 11.
							if (bolCanDelPrecedenti)
							{
								// The working type is reset to 0 and the IRAP type is copied from
								// the registry. _QuaACPadre and _QuaACFiglio set _shrmTipoDich
								// back when they write.
								_shrmTipoDich = 0;
								_shrmTipoDich_Irap = _drAnagragrafica740.TipoDich_IRAP;
								// flag conversione
								_bolFlagConversione = _drQuadriCompilati740.ChkLst_ConvYes == "X";
								// _bolFlagConvDaFileTelem needs both ChkLst_ConvYes "X" and
								// ProvConv 1, while _bolFlagDaFileTelem needs only ProvConv 1.
								_bolFlagConvDaFileTelem = (_drQuadriCompilati740.ChkLst_ConvYes == "X") && (_drQuadriCompilati740.ProvConv == 1);
								_bolFlagDaFileTelem = (_drQuadriCompilati740.ProvConv == 1);
								// A PronSta of "X" stops the import of the row and logs message 4.
								if (_drQuadriCompilati740.PronSta != "X")
								{
									bool bolCanLockDb = true;
									if (bolLockUpdate)
									{
										// A declaration is locked only once per container, because
										// lstLockedDich remembers keys already locked and later
										// rows for the same declaration skip LockRecord. A failed
										// lock logs message 2.
										if (!_objDsContanier.lstLockedDich.Contains(_strCurrDich740))
										{
											if (SHRGestioneUtenti.LockRecord(_strCurrDich740, (short)1, true, "ARC",
												false, _strNumArc740, SHRGestioneUtenti.Procedure.BorsaTitoli, SHRGestioneUtenti.ProcedureAnno.Anno740))
											{
												_objDsContanier.lstLockedDich.Add(_strCurrDich740);
												bolCanLockDb = true;
											}
											else bolCanLockDb = false;
										}
									}

									// The ColorId object is created and its XML loaded before the
									// writer runs, then saved and released right after, so each
									// row gets its own session.
									if (bolCanLockDb)
									{
										// inizializzo l'oggetto di coloreggiatura con i dati passati da esterno
										_objTrasferimentiEventHandler.create_ColorId("CTB", SHRGestioneUtenti.Procedure.BorsaTitoli, SHRGestioneUtenti.ProcedureAnno.Anno740,
											_strNumArc740, _strCurrDich740, _dsCodCampiPrincipale, null);
										// carico i file xml di coloreggiatura
										_objTrasferimentiEventHandler.ColorId.ClrLoadXML(true);

										// A writer may set _intFlagQuadroChiuso; a non-zero value
										// becomes the log message number. strPrecodDich stays
										// empty here, so a zero flag always logs message 1.
										bool bolReturn = false;
										string strPrecodDich = "";
										_intFlagQuadroChiuso = 0;
										string lockKeyDich = "";
										switch (strNameFile)
										{
											case "740-E":
												SaveQuadroRE(dr);
												break;
											case "740-G":
												MapRgRow(dr);
												break;
											case "740-F":
												FillRfQuadro(dr, strProsp);
												break;
											case "740-AC1":
												// AC1 rows with a blank parent code are skipped:
												// nothing is written and no message is logged.
												if(!string.IsNullOrEmpty(((dsTmpTraPF.X807AC1Row)(dr)).X807_CodFisC.Trim()))
													_QuaACPadre(dr);
												else
													{
														bolReturn = true;
													}
												break;
											case "740-AC2":
												// AC2 rows need both a parent code and a child code;
												// otherwise they are skipped in the same way.
												if(!string.IsNullOrEmpty(((dsTmpTraPF.X808AC2Row)(dr)).X808_CodFisC.Trim()) 
													&& !string.IsNullOrEmpty(((dsTmpTraPF.X808AC2Row)(dr)).X808_CodFisF.Trim()))
													_QuaACFiglio(dr);
													else
													{
														bolReturn = true;
													}
												break;
											case "740-EC":
												ConvertEcRow(dr);
												break;
											case "740-ACC":
												_QuadroAcc(dr);
												break;
											case "740-D":
												CompileLandIncomeSection(dr);
												break;
											case "740-LM":
												_QuaLM(dr);
												break;
											case "740-RX":
												_QuaRX(dr);
												break;
											case "740-RS":
												// _AzzeraFigliQua(818, 0) runs only on the first RS
												// row for a declaration. The key joins the
												// declaration key and the file name, so other files
												// keep separate entries in _lstDichDelete.
												lockKeyDich = _strCurrDich740 + strNameFile;
												if (!_lstDichDelete.Contains(lockKeyDich))
												{
													_lstDichDelete.Add(lockKeyDich);
													_AzzeraFigliQua(818, 0);
												}
												_QuaRS_Obblighi(dr);
												break;
										}

										// Runs whether or not the writer stored anything.
										_objTrasferimentiEventHandler.ColorId.ClrSaveXml();
										_objTrasferimentiEventHandler.ColorId = null;

										if (!bolReturn)
										{
											// Only rows that were not skipped reach
											// _AggDatiUltVarDich, the registry update (when
											// bolLockUpdate is set) and the log message.
											_AggDatiUltVarDich(_drQuadriCompilati740);

											if (bolLockUpdate) _W_UpdAnagrafica();

											if (_intFlagQuadroChiuso == 0)
											{
												if (strPrecodDich.Trim() != "") { }
												else _Message(swFileLog, _strCurrDich740, 1, strQua, strCodFis, "", "");
											}
											else
											{
												_Message(swFileLog, _strCurrDich740, _intFlagQuadroChiuso, strQua, strCodFis, "", "");
											}
										}
									}
									else
									{
										_Message(swFileLog, _strCurrDich740, 2, strQua, strCodFis, "", "");
									}
								}
								else
								{
									_Message(swFileLog, _strCurrDich740, 4, strQua, strCodFis, "", "");
								}
							}
							else 
							{
								_Message(swFileLog, _strCurrDich740, 11, strQua, strCodFis, "", "");
							}
							break;
					}
				}
			}

			// Clearing the table lets the next call load another file into the same _dsTmpTraPF.
			_dsTmpTraPF.Tables[strTableName].Clear();
		}

		/// <summary>
		/// Adds a _740_048 row for the parent code of an AC1 record. If a row with the same
		/// KeyCodFis is already loaded, the method returns early and neither check-list write runs.
		/// </summary>
		private void _QuaACPadre(DataRow dr)
		{
			// 048 ---------------------------------------------

			#region [001 variabili utili]
			Conditions objConditions;
			string strQuery4Ds;
			#endregion

			#region [SOURCE RECORD 807]
			dsTmpTraPF.X807AC1Row X807AC1Row =(dsTmpTraPF.X807AC1Row)(dr);
			#endregion

			#region [TARGET DATASET]
			ds740_048 ds048 = new ds740_048();
			#endregion

			#region [LOAD DATABASE]
			ds740_048._740_048Row dr048;
			DataRow[] sel048;
			_PrepareCondition(ds048._740_048.TableName, out objConditions, out strQuery4Ds);
			// sel048 holds the rows selected for the current declaration; when it is empty, the
			// duplicate check is skipped.
			ds048 = (ds740_048)_objDsContanier.Load(ds048, ds048._740_048.TableName, objConditions, strQuery4Ds, out sel048, true);

			if (sel048!=null && sel048.Length!=0 )
			{
				// The code is quoted in the filter, so KeyCodFis is matched as text.
				DataRow[] selpkpadre = ds048._740_048.Select("KeyCodFis='" + 
					X807AC1Row.X807_CodFisC + "'");
				if (selpkpadre != null && selpkpadre.Length != 0)
				{
					// non devo fare nulla se c'è già il dettaglio
					return;
				}
			}
			// modifico i valori
			dr048 = _RetACPadreNewRow(ds048, X807AC1Row.X807_CodFisC);
			dr048.Denominazione = X807AC1Row.X807_Denominazione;
			dr048.AC2_CodCom = X807AC1Row.X807_AC2_CodCom;
			dr048.AC2_FlagLoc = X807AC1Row.X807_AC2_FlagLoc;
			dr048.AC2_Comune = X807AC1Row.X807_AC2_Comune;
			// TerUrb is parsed as a short from its string form.
			dr048.AC2_TerUrb = (Calcoli.ValShort(X807AC1Row.X807_AC2_TerUrb.ToString()));
			dr048.AC2_UrbCom = X807AC1Row.X807_AC2_UrbCom;
			dr048.AC2_Foglio = X807AC1Row.X807_AC2_Foglio;
			dr048.AC2_PartC1 = X807AC1Row.X807_AC2_PartC1;
			dr048.AC2_PartC2 = X807AC1Row.X807_AC2_PartC2;
			dr048.AC2_SubAlt = X807AC1Row.X807_AC2_SubAlt;
			dr048.AC3_AccData = Tracont.DateTimeToString(X807AC1Row.X807_AC3_AccData); ;
			dr048.AC3_AccNum = X807AC1Row.X807_AC3_AccNum;
			dr048.AC3_AccCodPro = X807AC1Row.X807_AC3_AccCodPro;
			// _RetDatiProvincia returns an empty description if the province table was not loaded.
			dr048.AC3_AccDesPro = _RetDatiProvincia(dr048.AC3_AccCodPro);

			// The detached row is added, and RichAC, CompRedditi and Ricalcola740 are marked, only
			// when AreaUpd is set. _WriteDataChkListContab runs either way.
			if (dr048.AreaUpd)
			{
				if (dr048.RowState == DataRowState.Detached) ds048._740_048.Add_740_048Row(dr048);

				_drQuadriCompilati740.RichAC = "X";
				_drQuadriCompilati740.CompRedditi = "X";
				_drQuadriCompilati740.Ricalcola740 = "X";

				// Siamo nello scenario di modifica dichiarazione -> ripristino il tipo dichiarazione originale
				_shrmTipoDich = _shrTipoDichiarazione;
				_WriteChkListContab();
			}
			#endregion
			_WriteDataChkListContab();

			// 048 ---------------------------------------------
		}

		/// <summary>
		/// Finds or creates the parent _740_048 row for the AC2 parent code, then finds or creates
		/// the child _740_049 row for the child code, linked to the parent's ChiaveMov. Identity
		/// fields are copied only into a new child row, while ImpAcq is overwritten in every case.
		/// Both rows are added to their tables only when the child's AreaUpd is set, so a new
		/// parent is stored only together with its child.
		/// </summary>
		private void _QuaACFiglio(DataRow dr)
		{
			// 048 ---------------------------------------------

			#region [001 variabili utili]
			Conditions objConditions;
			string strQuery4Ds;
			#endregion

			#region [SOURCE RECORD 808]
			dsTmpTraPF.X808AC2Row X808AC2Row =(dsTmpTraPF.X808AC2Row)(dr);
			#endregion

			#region [TARGET DATASET]
			ds740_048 ds048 = new ds740_048();
			#endregion

			#region [LOAD DATABASE]
			ds740_048._740_048Row dr048;
			DataRow[] sel048;
			_PrepareCondition(ds048._740_048.TableName, out objConditions, out strQuery4Ds);
			ds048 = (ds740_048)_objDsContanier.Load(ds048, ds048._740_048.TableName, objConditions, strQuery4Ds, out sel048, true);

			if (sel048 != null && sel048.Length != 0)
			{
				DataRow[] selpkpadre = ds048._740_048.Select("KeyCodFis='" +
					X808AC2Row.X808_CodFisC + "'");
				if (selpkpadre != null && selpkpadre.Length != 0) dr048 = (ds740_048._740_048Row)(selpkpadre[0]);
				else 
					dr048 = _RetACPadreNewRow(ds048, X808AC2Row.X808_CodFisC);
			}
			else 
				dr048 = _RetACPadreNewRow(ds048, X808AC2Row.X808_CodFisC);
			#endregion


			#region [LOAD DATABASE DETTAGLIO]
			ds740_049 ds049 = new ds740_049();
			_PrepareConditionSon(ds049._740_049.TableName, out objConditions, out strQuery4Ds);
			// sel048 is reused for the child selection, and the lookup by child code runs only
			// when that selection returned rows.
			ds049 = (ds740_049)_objDsContanier.Load(ds049, ds049._740_049.TableName, objConditions, strQuery4Ds, out sel048, false);
			
			ds740_049._740_049Row dr049;
			if (sel048 != null && sel048.Length != 0)
			{
				DataRow[] selpkpadre = ds049._740_049.Select("KeyCodFis='" +
					X808AC2Row.X808_CodFisF + "'");
				// The child row is matched by KeyCodFis alone.
				if (selpkpadre != null && selpkpadre.Length != 0) dr049 = (ds740_049._740_049Row)(selpkpadre[0]);
				else 
					dr049 = _RetACFiglioNewRow(ds049, X808AC2Row.X808_CodFisF, dr048);
			}
			else 
				dr049 = _RetACFiglioNewRow(ds049, X808AC2Row.X808_CodFisF, dr048);
			#endregion

			// modifico i valori
			if (dr049.RowState == DataRowState.Detached)
			{
				dr049.CodFis = X808AC2Row.X808_CodFisF;
				dr049.Cognome = X808AC2Row.X808_Cognome;
				dr049.Nome = X808AC2Row.X808_Nome;
				dr049.Sesso = X808AC2Row.X808_Sesso;
				dr049.DatNas = Tracont.DateTimeToString(X808AC2Row.X808_DatNas);
				dr049.CodComNas = X808AC2Row.X808_CodComNas;
				dr049.ComNas = X808AC2Row.X808_ComNas;
				dr049.ProNas = X808AC2Row.X808_ProNas;
				// A non-blank CodEst is trimmed and left-padded with zeros back to its original
				// length; for example " 12" becomes "012".
				if (!string.IsNullOrEmpty(X808AC2Row.X808_CodEst.Trim())) 
					dr049.CodEst = (X808AC2Row.X808_CodEst.Trim()).PadLeft(X808AC2Row.X808_CodEst.Length, '0');
			}
			
			// ImpAcq is parsed as a long from its string form.
			dr049.ImpAcq = Calcoli.ValLong(X808AC2Row.X808_ImpAcq.ToString());

			if (dr049.AreaUpd)
			{
				if (dr048.RowState == DataRowState.Detached) ds048._740_048.Add_740_048Row(dr048);
				if (dr049.RowState == DataRowState.Detached) ds049._740_049.Add_740_049Row(dr049);
				
				_drQuadriCompilati740.RichAC = "X";
				_drQuadriCompilati740.CompRedditi = "X";
				_drQuadriCompilati740.Ricalcola740 = "X";

				// Siamo nello scenario di modifica dichiarazione -> ripristino il tipo dichiarazione originale
				_shrmTipoDich = _shrTipoDichiarazione;
				_WriteChkListContab();
			}
			_WriteDataChkListContab();

			// 048 ---------------------------------------------
		}

		/// <summary>
		/// Builds a detached parent row for the current declaration. ChiaveMov is the value from
		/// Utils.LastKeyMovFilter for this ChiavePadre and Sys_NumArc, plus one, formatted to four
		/// digits: a returned 3 gives "0004". Sys_NumDic is KeyDic parsed as an int, which throws
		/// if KeyDic is not numeric. The row is not added to the table here.
		/// </summary>
		private ds740_048._740_048Row _RetACPadreNewRow(ds740_048 ds048, string pK_CodFis)
		{
			ds740_048._740_048Row drTemp = ds048._740_048.New_740_048Row();
			drTemp.ChiavePadre = _drAnagragrafica740.KeyDic;
			drTemp.ChiaveCustom = "048";
			string filterkey = string.Format("ChiavePadre='{0}' AND Sys_NumArc='{1}'",
				_drAnagragrafica740.KeyDic, _drAnagragrafica740.Sys_NumArc);
			drTemp.ChiaveMov = string.Format("{0:D4}",
				Utils.LastKeyMovFilter(ds048, filterkey, ds048._740_048.ChiaveMovColumn.ColumnName) + 1);
			drTemp.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
			drTemp.Sys_NumDic = Int32.Parse(drTemp.ChiavePadre);
			drTemp.KeyCodFis = pK_CodFis;
			drTemp.CodFis = pK_CodFis;
			return drTemp;
		}

		/// <summary>
		/// Builds a detached child row keyed by the declaration, the fixed parent custom key "048"
		/// and the parent's ChiaveMov. The caller adds it to the table.
		/// </summary>
		private ds740_049._740_049Row _RetACFiglioNewRow(ds740_049 ds049, string pK_CodFis, ds740_048._740_048Row dr048)
		{
			ds740_049._740_049Row drTemp = ds049._740_049.New_740_049Row();
			drTemp.ChiavePadreDic = _drAnagragrafica740.KeyDic;
			drTemp.ChiavePadreCustom = "048";
			drTemp.ChiavePadreMov = dr048.ChiaveMov;
			drTemp.ChiaveCustom = "049";
			drTemp.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
			drTemp.Sys_NumDic = Int32.Parse(drTemp.ChiavePadreDic);
			drTemp.KeyCodFis = pK_CodFis;
			drTemp.CodFis = pK_CodFis;

			return drTemp;
		}
		#endregion [WRITE XML EP]
	}
}
