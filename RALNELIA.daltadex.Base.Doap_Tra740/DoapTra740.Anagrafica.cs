/*
 * Imports taxpayer master records from an ASCII file and, for each record, either creates a
 * declaration in the current archive or updates an existing one. _TrasAnagrafica loads the file
 * into the X801Anagra table, builds a 17-character fiscal-code key and the period fields, and
 * calls _RecuperoDichiarazione. That method validates the input and searches _dsElencoDich through
 * _FindKeyUnivoca and _CercaByKeyCodFis, loading the declaration it finds. A new declaration gets
 * the next four-digit key, a record lock, and empty section rows filled by _Fronte and its _Scrivi
 * helpers; an existing one goes through _VarFro. _RetIndirizzo splits a free-text address into
 * street type, name and house number.
 */
namespace RALNELIA.daltadex.Base.Doap_Tra740
{
    #region using

    using RALNELIA.Framework.CS.Base.Serv_Utility;
    using RALNELIA.daltadex.Base.Serv_PerSysTracont;
    using Ambient = RALNELIA.Framework.CS.Base.Serv_Utility.CommonLibrary.Ambient;
    using Bridator.daltadex.Base.Serv_Persistenza;
    using Bridator.Framework.Base.Serv_DefBase;
    using Bridator.Framework.Base.Acda_AccessoBase;
    using Bridator.Framework.Base.Acda_Accesso;
    using Bridator.Framework.Base.Pres_Utenti;
    using System;
    using System.Linq;
    using System.Data;
    using System.IO;
    using System.Windows.Forms;
    #endregion

    public partial class DoapTra740
    {

    /// <summary>
    /// Handles every row of strFileIn in one pass and logs outcomes to swFileLog through _Message.
    /// New declarations always go through the lock list, while bolLockUpdate decides whether
    /// updates do.
    /// </summary>
    private void _TrasAnagrafica(StreamWriter swFileLog,string strFileIn,bool bolLockUpdate)
        {
            string strQua = "A " ;
            // The import table is emptied after the loop, so each call starts with an empty table
            // as long as the previous call finished.
            Tracont.FileAsciiToDs(_dsTmpTraPF,strFileIn,_dsTmpTraPF.X801Anagra.TableName);
             string strCodFis;
           foreach (dsTmpTraPF.X801AnagraRow dr801 in _dsTmpTraPF.X801Anagra) 
                {
                 // Key layout: code trimmed at the start and padded to 16, plus a one-character
                 // sub-code. "ABC" with an empty sub-code gives "ABC" plus 14 spaces. PadRight
                 // never shortens, so a longer code gives a longer key. _Fronte rebuilds the same
                 // layout as KeyCodFis.
                 strCodFis = dr801.X801_CodFis.TrimStart().PadRight(16) + dr801.X801_SubIns.PadRight(1);
                 // _strIniEs, _strFinEs and _strSimulazione are read by _FindKeyUnivoca, so they
                 // must be set before _RecuperoDichiarazione is called.
                 _strIniEs = Tracont.DateTimeToString(dr801.X801_ImpDal).PadRight(8);
                 _strFinEs = Tracont.DateTimeToString(dr801.X801_ImpAl).PadRight(8);
                 _strSimulazione = dr801.X801_Simulazione ? "X" : " " ;
                 Int16 sTipoDich  = 0;
                 // TryParse leaves 0 for an empty or non-numeric value, and _RecuperoDichiarazione
                 // treats 0 as "no type given".
                 Int16.TryParse(dr801.X801_TipoDich, out sTipoDich);
                bool bolAggiorna = false;
                bool bolAggiungi = false;
                bool bolImportato = false;
                Modalita enMode ;
                // Returns false for rejected rows, which have already been logged. Otherwise
                // enMode and bolAggiungi decide between inserting and updating.
                if (_RecuperoDichiarazione(swFileLog,strCodFis, strQua, sTipoDich,out enMode,ref bolAggiorna,ref bolAggiungi))
                    {
                    // Inserts when no declaration was found, or when the fiscal-code search set
                    // bolAggiungi even though a declaration was found.
                    if (enMode == Modalita.Inserimento  || bolAggiungi )
                        {
                         // Type 0 is stored as 1.
                         _shrTipoDichiarazione = sTipoDich == 0 ? (short)1 :sTipoDich;
                        int intCalcolaNumero = 0;
                        int intCodMaxDB = 0; 
                        
                        ComandiDB objRecDB = new ComandiDB();
                        SQLHelper.SelectColumns objColonne = new SQLHelper.SelectColumns();
                        objColonne.AddColumnPrinc(dsAnagrafica740._740_001.KeyDicColumn.ColumnName, true);
                        SQLHelper objSqlMax = new SQLHelper(0, dsAnagrafica740._740_001.TableName, objColonne);
                        objSqlMax.AddConfCampoValore("", dsAnagrafica740._740_001.TableName, dsAnagrafica740._740_001.Sys_NumArcColumn.ColumnName, SQLHelper.TipoConfronto.Uguale, _strNumArc740);
                        DataSetBase objDsMax = objRecDB.EseguiAggregazione(dsAnagrafica740._740_001.NomeDatabase, objSqlMax.CreateSQL());
                        // A DBNull aggregate result keeps intCodMaxDB at 0.
                        if (((System.Data.DataSet)objDsMax).Tables[0].Rows[0][0] != System.Convert.DBNull)
                            intCodMaxDB = Calcoli.ValInt(((System.Data.DataSet)objDsMax).Tables[0].Rows[0][0].ToString());
                        // The in-memory maximum also counts keys already added to dsAnagrafica740
                        // but not yet in the database, such as declarations created earlier in
                        // this run. KeyDic is a string column, converted with Convert.ToInt16.
                        object objMax = ((DataTable)dsAnagrafica740._740_001).Compute("Max(KeyDic)", "Sys_NumArc = '" + _strNumArc740 + "'");
                        int intMaxDataset = 0;
                        if (objMax != DBNull.Value)
                            intMaxDataset = Convert.ToInt16((string)objMax) ;
                        // The next key is the larger maximum plus one: database 12 and dataset 15
                        // give 16, written as "0016".
                        if (intMaxDataset > intCodMaxDB)
                            intCalcolaNumero = intMaxDataset;
                        else
                            intCalcolaNumero = intCodMaxDB;
                        intCalcolaNumero++;
                        _strCurrDich740 = String.Format("{0:D4}", intCalcolaNumero );
                        // A number outside 1..9999 is not imported, and no message is written for
                        // it.
                        if ( intCalcolaNumero > 0 && intCalcolaNumero <= 9999)
                        {
                            bool lockOk = true;
                             // lstLockedDich holds keys already locked in this container, so each
                             // key is locked only once. If LockRecord fails, the row is skipped
                             // without a message.
                             if (! _objDsContanier.lstLockedDich.Contains(_strCurrDich740))
                            {   
                                if (SHRGestioneUtenti.LockRecord(_strCurrDich740,(short)1,true,"ARC", false,_strNumArc740,SHRGestioneUtenti.Procedure.Dichiarazione,SHRGestioneUtenti.ProcedureAnno.LPF))
                                {
                                    _objDsContanier.lstLockedDich.Add(_strCurrDich740);
                                    lockOk = true;
                                }
                                else
                                    lockOk = false ;
                             }
                            if (lockOk)
                            {
                                // ColorId lives for one declaration: it is created, loaded with
                                // ClrLoadXML, kept while _Fronte writes the rows, saved with
                                // ClrSaveXml, and then set to null. Code that dereferences ColorId
                                // must run inside this window.
                                _objTrasferimentiEventHandler.create_ColorId(
                                    "CTB",
                                    SHRGestioneUtenti.Procedure.Dichiarazione,
                                    SHRGestioneUtenti.ProcedureAnno.LPF,
                                    _strNumArc740,
                                    _strCurrDich740,
                                    _dsCodCampiPrincipale,
                                    null);
                                _objTrasferimentiEventHandler.ColorId.ClrLoadXML(true);
                                // The PadLeft key matches the D4 text in _strCurrDich740 for every
                                // number from 1 to 9999.
                                _Fronte(dr801, intCalcolaNumero.ToString().PadLeft(4, '0'));
                                bolImportato = true;
                                _Message(swFileLog, _strCurrDich740, 1, strQua, strCodFis, "", "");
                                _objTrasferimentiEventHandler.ColorId.ClrSaveXml();
                                _objTrasferimentiEventHandler.ColorId = null;
                            }
                         }
                    } 
                    else
                    {
                     // For an existing declaration the key comes from _drAnagragrafica740. The
                     // type falls back from TipoDich to TipoDich_IRAP, then to the parsed file
                     // value, then to 1, so 0, 0, 0 ends as 1.
                     _strCurrDich740 = _drAnagragrafica740.KeyDic;
                    _shrTipoDichiarazione = _drAnagragrafica740.TipoDich != 0  ? _drAnagragrafica740.TipoDich: _drAnagragrafica740.TipoDich_IRAP;
                    if (_shrTipoDichiarazione == 0)
                        _shrTipoDichiarazione = sTipoDich;
                     if (_shrTipoDichiarazione== 0)
                        _shrTipoDichiarazione = 1;
                    if (bolAggiorna)
                    {
                        // Only CTB_Terzi provenance changes the data. With any other provenance
                        // the row counts as imported without changes, so only the XML copy below
                        // takes place.
                        if (_eProvenienza == Provenienza.CTB_Terzi)
                        {
                            // A declaration whose PronSta is "X" is left untouched and logged with
                            // message 4.
                            if (_drQuadriCompilati740.PronSta != "X")
                            {
                                bool lockOk = true;
                                // With bolLockUpdate false the update goes ahead without taking
                                // any lock.
                                if (bolLockUpdate)
                                {
                                    if (!_objDsContanier.lstLockedDich.Contains(_strCurrDich740))
                                    {
                                        if (SHRGestioneUtenti.LockRecord(_strCurrDich740, (short)1, true, "ARC", false, _strNumArc740, SHRGestioneUtenti.Procedure.Dichiarazione, SHRGestioneUtenti.ProcedureAnno.LPF))
                                        {
                                            _objDsContanier.lstLockedDich.Add(_strCurrDich740);
                                            lockOk = true;
                                        }
                                        else
                                            lockOk = false ;
                                    }
                                }
                                if (lockOk )
                                {
                                    _objTrasferimentiEventHandler.create_ColorId(
                                        "CTB",
                                        SHRGestioneUtenti.Procedure.Dichiarazione,
                                        SHRGestioneUtenti.ProcedureAnno.LPF,
                                        _strNumArc740,
                                        _strCurrDich740,
                                        _dsCodCampiPrincipale,
                                        null);
                                    _objTrasferimentiEventHandler.ColorId.ClrLoadXML(true);
                                    _VarFro(dr801);

                                    bolImportato = true;
                                    _Message(swFileLog, _strCurrDich740, 1, strQua, strCodFis, "", "");
                                    _objTrasferimentiEventHandler.ColorId.ClrSaveXml();
                                    _objTrasferimentiEventHandler.ColorId = null;

                                }
                            }
                            else
                            {
                                //quadro gia compilato
                                _Message(swFileLog, _strCurrDich740, 4, strQua, strCodFis, "", "");
                            }
                        }
                        else
                        {
                            bolImportato = true;
                        }
                    }
                    else
                    {
                        //non trovato
                        _Message(swFileLog, _strCurrDich740, 10, strQua, strCodFis, "", "");
                    }
                   }
                   // Imported rows also get their XML file: the key with spaces turned into
                   // underscores plus ".XML", e.g. "ABC" plus 14 underscores. It is copied from
                   // _strDCon:_strPCon into the archive folder, overwriting any existing file, and
                   // nothing happens if the source is absent.
                   if (bolImportato)
                    {
                        string srtNomeFileIn ;
                        srtNomeFileIn = (strCodFis + ".XML").Replace(' ','_');
                        string s= _strDCon + ":" + _strPCon+ "\\" + srtNomeFileIn ;
                        string d=  _strDrvArc740 + "\\";
                        // Target path: archive drive, setup root, current year, "740-" plus that
                        // year, ARCHIVI, archive number, and the file name.
                        d =  Path.Combine(d, SHRGestioneUtenti.GetPathRootSetup(_strDrvArc740), Ambient.Anno_Corr, "740-" + Ambient.Anno_Corr, "ARCHIVI" , _strNumArc740 , srtNomeFileIn );
                        if ( File.Exists(s))
                             File.Copy(s,d , true);
                    }
                        
                    }
                            
                }
           // Empties the import table once every row has been handled.
           _dsTmpTraPF.X801Anagra.Clear();
            }

        /// <summary>
        /// Verifica se i dati provengono da importazione da imposte
        /// </summary>
        private bool _ProvenienzaDaImposte()
        {
            Conditions conditions;
            string sql;
            ds740_072 ds72 = new ds740_072();
            _PrepareCondition(ds72._740_072.TableName, out conditions, out sql);
            DataRow[] rows;
            ds72 = (ds740_072)_objDsContanier.Load(ds72, ds72._740_072.TableName, conditions, sql, out rows , true );
            if (rows != null && rows.Length>0)
            {
                if ( ((ds740_072._740_072Row)rows[0]).Provenienza == 3 )
                    return true ;
            }
            ds740_044 ds44 = new ds740_044();
            _PrepareCondition(ds44._740_044.TableName, out conditions, out sql);
            DataRow[] rows1;
            ds44 = (ds740_044)_objDsContanier.Load(ds44, ds44._740_044.TableName, conditions, sql, out rows1 , true );
            if (rows1 != null && rows1.Length>0)
            {
                if (((ds740_044._740_044Row)rows1[0]).Provenienza == 3)
                    return true;
            }
            return false;
        }
        /// <summary>
        /// Checks run in order: a blank key returns false without a log entry, a _CheckCF_PI
        /// failure logs the returned code, and a type outside 0..5 logs message 10. Past these
        /// checks it returns true even when nothing was found, leaving eModalita as Inserimento.
        /// </summary>
        private bool _RecuperoDichiarazione(StreamWriter swFileLog,string strCodFis,string strQua,int intTipoDich,out Modalita eModalita, ref bool bolAggiorna,ref bool bolDivPront)
        {
            int intCodRetorno = 0;
             eModalita = Modalita.Inserimento;
             if (strCodFis.Trim() == "")
                 return false;
             if (!_CheckCF_PI( strCodFis,out intCodRetorno))
             {
                 _Message(swFileLog, "", intCodRetorno, strQua, strCodFis, "", "");
                 return false;
             }
             if (intTipoDich < 0 || intTipoDich > 5)
             {
                 //tipo dichiarazione errato 
                 _Message(swFileLog, "", 10, strQua, strCodFis, "", "");
                 return false;
             }
             else
             {
                 // Type 0 uses only the fiscal-code search with the PronSta check disabled, so
                 // bolDivPront keeps its incoming value.
                 if (intTipoDich == 0)
                 {
                     if (_CercaByKeyCodFis(strCodFis, ref eModalita, false, ref bolDivPront))
                         bolAggiorna = true;
                 }
                 else
                 {
                     // A specific type tries the unique key first. If that fails, the fiscal-code
                     // search runs with the PronSta check enabled, and it may set bolDivPront to
                     // ask the caller for a new declaration.
                     if (_FindKeyUnivoca(strCodFis, intTipoDich))
                     {
                         eModalita = Modalita.Variazione;
                         bolAggiorna = true;
                     }
                     else
                         bolAggiorna = _CercaByKeyCodFis(strCodFis, ref eModalita, true, ref bolDivPront);
                 }
                 return true;
             }
        }
        /// <summary>
        /// Filters _dsElencoDich on KeyCodFis padded to 17. When any row matches, it loads that
        /// declaration with _GetDsAnagrafica and returns true.
        /// </summary>
        private bool _CercaByKeyCodFis(string strCodFis,ref Modalita eModalita, bool bolAbilitaControlloDivPront,ref bool bolDivPront) 
        {
            DataRow[] drRow = _dsElencoDich.Tables[0].Select("KeyCodFis = '" +  strCodFis.PadRight(17) + "'");
            DataRow drTrovata = null;
            bool bolRecuperoDath = false;
            if (drRow != null && drRow.Length != 0)
            {
                eModalita = Modalita.Variazione ;
                // Stops at the first row whose PronSta is null, otherwise ending on the last row.
                // With the check enabled, each earlier row with a PronSta sets bolDivPront. So
                // rows [PronSta set, PronSta null] select the second row and still set the flag.
                for (int i = 0; i < drRow.Length; i++)
                {
                    //prendo quella senza prontosta se esiste
                    //     altrimenti prende l'ultima che incontra
                    drTrovata = drRow[i];
                    if (drTrovata["PronSta"] == System.DBNull.Value)
                    {
                        break;
                    }
                    if (bolAbilitaControlloDivPront)
                        bolDivPront = true ;
                }
            }
            // eModalita comes in as Inserimento from _RecuperoDichiarazione, so Variazione here
            // means rows matched and drTrovata is set.
            if (eModalita == Modalita.Variazione)
            {
                _GetDsAnagrafica(drTrovata["KeyDic"].ToString(), _strNumArc740);
                bolRecuperoDath = true;
            }
            return bolRecuperoDath;
        }

        /// <summary>
        /// Tries four key variants in order and stops at the first match: ReddIrap 2 with both
        /// types equal to intTipoDich; ReddIrap 0 with TipoDich only; ReddIrap 1 with TipoDich_IRAP
        /// only; ReddIrap 0 with both types 0. The period bounds pass through GiraDataGGMMAAAA, and
        /// TipoDich_CNM is always 0.
        /// </summary>
        private bool _FindKeyUnivoca(string strCodFis,int intTipoDich)
        {
            ChiaveUnivoca key = new ChiaveUnivoca();
            DataRow drTrovata ;
            key.KeyCodFis = strCodFis;
            key.StartPeriod = Calcoli.GiraDataGGMMAAAA(_strIniEs);
            key.EndPeriod = Calcoli.GiraDataGGMMAAAA (_strFinEs);
            key.Simulazione = _strSimulazione;
            key.ReddIrap = 2;
            key.TipoDich = intTipoDich;
            key.TipoDich_IRAP = intTipoDich;
            key.TipoDich_CNM = 0;
            // FirstOrDefault gives null when nothing matches, which moves the search on to the
            // next variant.
            drTrovata = _dsElencoDich.Tables[0].Select(key.GetQuery4Dataset()).FirstOrDefault();
            if (drTrovata != null)
            {
                _GetDsAnagrafica(drTrovata["KeyDic"].ToString(), _strNumArc740);
                    return true ;
            }
            else
            {
                key.ReddIrap = 0;
                key.TipoDich = intTipoDich;
                key.TipoDich_IRAP = 0;
                key.TipoDich_CNM = 0;
                drTrovata = _dsElencoDich.Tables[0].Select(key.GetQuery4Dataset()).FirstOrDefault();
                if (drTrovata != null)
                 {
                     _GetDsAnagrafica(drTrovata["KeyDic"].ToString(), _strNumArc740);
                     return true;
                 }
                 else
                 {
                     key.ReddIrap = 1;
                     key.TipoDich = 0;
                      key.TipoDich_IRAP = intTipoDich;
                      key.TipoDich_CNM = 0;
                      drTrovata = _dsElencoDich.Tables[0].Select(key.GetQuery4Dataset()).FirstOrDefault();
                      if (drTrovata != null)
                      {
                          _GetDsAnagrafica(drTrovata["KeyDic"].ToString(), _strNumArc740);
                          return true;
                      }
                      else
                      {
                          key.ReddIrap = 0;
                          key.TipoDich = 0;
                           key.TipoDich_IRAP = 0 ;
                          key.TipoDich_CNM = 0;
                          drTrovata = _dsElencoDich.Tables[0].Select(key.GetQuery4Dataset()).FirstOrDefault();
                          if (drTrovata != null)
                          {
                              _GetDsAnagrafica(drTrovata["KeyDic"].ToString(), _strNumArc740);
                              return true;
                          }

                      }
                 }
            }
            return false;
        }
        /// <summary>
        /// Builds a new declaration in memory only. It adds the 001 and 088 rows, makes them
        /// current, and adds a fresh row to each of the 012, 019, 027, 035 and 450 tables. Only
        /// then does it fill the 001 and 088 fields from the import row.
        /// </summary>
        private void _Fronte(dsTmpTraPF.X801AnagraRow dr801, string strKeyDic)
        {
            dsAnagrafica740._740_001Row dr001 = dsAnagrafica740._740_001.New_740_001Row();
            dr001.KeyDic = strKeyDic;
             dr001.Sys_NumArc  = _strNumArc740 ;
             dsAnagrafica740._740_001.Add_740_001Row(dr001);

             dsAnagrafica740._740_088Row row088 =  dsAnagrafica740._740_088.New_740_088Row();
             row088.ChiavePadre = strKeyDic ;
             row088.ChiaveCustom = "088" ;
             row088.Sys_NumArc = _strNumArc740 ;
             // int.Parse of the four-digit key, e.g. "0016" gives 16.
             row088.Sys_NumDic = int.Parse(row088.ChiavePadre);
             dsAnagrafica740._740_088.Add_740_088Row(row088);


                    _SetCurrRecordsAna(dsAnagrafica740,dr001.KeyDic,_strNumArc740);

                    // DichCorr is set before the _PrepareCondition and Load calls below.
                    _objDsContanier.DichCorr = dr001.KeyDic;
                     Conditions conditions;
                     string sql;
                     ds740_012 ds12 = new ds740_012();
                    _PrepareCondition(ds12._740_012.TableName, out conditions, out sql);
                     DataRow[] rows;
                     ds740_012._740_012Row row012;
                    
                     // The loaded rows are never examined: every child table always gets a new row
                     // under strKeyDic.
                     ds12 = (ds740_012)_objDsContanier.Load(ds12, ds12._740_012.TableName, conditions, sql, out rows, true);
                     row012 = ds12._740_012.New_740_012Row();
                     row012.ChiavePadre = strKeyDic;
                     row012.ChiaveCustom = "012";
                     row012.Sys_NumArc = _strNumArc740;
                     row012.Sys_NumDic = int.Parse(row012.ChiavePadre);
                    ds12._740_012.Add_740_012Row(row012);

                    ds740_019 ds19 = new ds740_019();
                    _PrepareCondition(ds19._740_019.TableName, out conditions, out sql);
                    DataRow[] rows2;
                    ds740_019._740_019Row row019;
                    ds19 = (ds740_019)_objDsContanier.Load(ds19, ds19._740_019.TableName, conditions, sql, out rows2, true);
                     row019 = ds19._740_019.New_740_019Row();
                     row019.ChiavePadre = strKeyDic;
                     row019.ChiaveCustom = "019";
                     row019.Sys_NumArc = _strNumArc740;
                     row019.Sys_NumDic = int.Parse(row019.ChiavePadre);
                    ds19._740_019.Add_740_019Row(row019);

                    ds740_027 ds27 = new ds740_027();
                    _PrepareCondition(ds27._740_027.TableName, out conditions, out sql);
                    DataRow[] rows3;
                    ds740_027._740_027Row row027;
                    ds27 = (ds740_027)_objDsContanier.Load(ds27, ds27._740_027.TableName, conditions, sql, out rows3, true);
                    row027 = ds27._740_027.New_740_027Row();
                    row027.ChiavePadre = strKeyDic;
                    row027.ChiaveCustom = "027";
                    row027.Sys_NumArc = _strNumArc740;
                    row027.Sys_NumDic = int.Parse(row027.ChiavePadre);
                    ds27._740_027.Add_740_027Row(row027);

                    ds740_035 ds35 = new ds740_035();
                    _PrepareCondition(ds35._740_035.TableName, out conditions, out sql);
                    DataRow[] rows4;
                    ds740_035._740_035Row row035; 
                    ds35 = (ds740_035)_objDsContanier.Load(ds35, ds35._740_035.TableName, conditions, sql, out rows4, true);
                    row035 = ds35._740_035.New_740_035Row();
                    row035.ChiavePadre = strKeyDic;
                    row035.ChiaveCustom = "035";
                    row035.Sys_NumArc = _strNumArc740;
                    row035.Sys_NumDic = int.Parse(row035.ChiavePadre);
                    ds35._740_035.Add_740_035Row(row035);

                    ds740_450 ds450 = new ds740_450();
                    _PrepareCondition(ds450._740_450.TableName, out conditions, out sql);
                    DataRow[] rows5;
                    ds740_450._740_450Row row450;
                    ds450 = (ds740_450)_objDsContanier.Load(ds450, ds450._740_450.TableName, conditions, sql, out rows5, true);
                    row450 = ds450._740_450.New_740_450Row();
                    row450.ChiavePadre = strKeyDic;
                    row450.ChiaveCustom = "450";
                    row450.Sys_NumArc = _strNumArc740;
                    row450.Sys_NumDic = int.Parse(row450.ChiavePadre);
                    ds450._740_450.Add_740_450Row(row450);

                     // dr001 is already in the table, so these assignments change an attached row.
                     dr001.Simulazione  = Tracont.OkBarr(dr801.X801_Simulazione);
                     _ScriviDatiEsercizio(dr001, dr801);
                    dr001.CodFis = dr801.X801_CodFis.TrimStart().PadRight(16);
                    dr001.SubIns = dr801.X801_SubIns;
                    dr001.CodAnag= dr801.X801_CodAnaEvol;
                    dr001.Cognome = dr801.X801_Cognome;
                    dr001.Nome = dr801.X801_Nome;
                    dr001.Sesso = dr801.X801_Sesso;
                    dr001.DatNas =  Tracont.DateTimeToString(dr801.X801_DatNas);
                    dr001.CodCom = dr801.X801_CodCom;
                    dr001.ComNas = dr801.X801_ComNas;
                    dr001.ProNas = dr801.X801_ProNas;
                    dr001.ParIva = dr801.X801_ParIva;
                    dr001.EveNat = Calcoli.ValShort(dr801.X801_EveNat.ToString());
                    dr001.DomicilioNoRes= Tracont.OkBarr(dr801.X801_DomicilioNoRes);
                    dr001.VediIstruz= Tracont.OkBarr(dr801.X801_VediIstruz);
                    _SCriviDatiRes(dr001, dr801);
                     _ScriviDatiCiv(dr001,dr801);
                     _ScriviDatiTel(dr001, dr801);
                     // "I" selects the insertion rule, which falls back to the residence fields.
                     _ScriviDatiFis0101(dr001, dr801,"I");
                     _ScriviDatiFis2(dr001, dr801);
                     dr001.FisEst = dr801.X801_FisEst;
                     dr001.StaEst = dr801.X801_StaEst;
                     // The trimmed code is padded with zeros back to its source length, so " 12"
                     // becomes "012". A blank code is left unassigned.
                     if (! String.IsNullOrEmpty( dr801.X801_CodEst.Trim() ))
                         dr001.CodEst = dr801.X801_CodEst.Trim().PadLeft(dr801.X801_CodEst.Length,'0');
                     dr001.ComEst = dr801.X801_ComEst;
                     dr001.IndEst = dr801.X801_IndEst;
                    dr001.StatoFed = dr801.X801_StatoFed;
                    dr001.BarCas1 = Tracont.OkBarr(dr801.X801_BarCas1);
                    dr001.BarCas2= Tracont.OkBarr(dr801.X801_BarCas2);
                    dr001.NonResSchumi = Tracont.OkBarr(dr801.X801_NonResSchumi);
                    dr001.TipoApp = dr801.X801_TipoApp;
                     _ScriviDatiStuPar(row088, dr801);

                     _ScriviIntErrCont(row088, dr801);
                     row088.RichN = "X";
                     row088.RichX = "X";
                     row088.RichAcconti = "X";
                    _InsDatiDefaultCheckList(row088);
                    // Period strings are the previous year plus "01" and the current year plus
                    // "06".
                    row088.PeriodoUtDal = Ambient.Anno_Prec + "01" ;
                    row088.PeriodoUtAl = Ambient.Anno_Corr + "06";
                    _AggDatiUltVarDich(row088);
                     // Rebuilds the same 17-character key as the import loop, so _CercaByKeyCodFis
                     // can later find this declaration by fiscal code.
                     dr001.KeyRagSoc = dr001.Cognome.TrimEnd() + " " + dr001.Nome;
                     dr001.KeyCodFis = dr001.CodFis.PadRight(16) + dr001.SubIns.PadRight(1);
        }

        /// <summary>
        /// Copies the second fiscal-domicile fields and FusioneComuni as they are.
        /// </summary>
        private void _ScriviDatiFis2(dsAnagrafica740._740_001Row dr001,  dsTmpTraPF.X801AnagraRow dr801)
        {
            dr001.CodComFis2 = dr801.X801_CodComFis2;
            dr001.ComFis2 = dr801.X801_ComFis2;
            dr001.ProFis2 = dr801.X801_ProFis2;
            dr001.FusioneComuni = dr801.X801_FusioneComuni;
}

        /// <summary>
        /// "A" copies the fiscal domicile as it is. "I" copies it, or the residence fields when
        /// X801_CodComFis is null or empty. Any other value leaves these fields unchanged.
        /// </summary>
        private void _ScriviDatiFis0101(dsAnagrafica740._740_001Row dr001, dsTmpTraPF.X801AnagraRow dr801,string strOp)
        {

            String strCodReg = "";
            String strDesReg = "";
            switch (strOp)
            {

                case "A":
                    dr001.CodComFis = dr801.X801_CodComFis;
                    dr001.ComFis = dr801.X801_ComFis;
                    dr001.ProFis = dr801.X801_ProFis;
                    break;
                case "I":
                     if  ( String.IsNullOrEmpty( dr801.X801_CodComFis) )
                    {
                        dr001.CodComFis = dr801.X801_CodComRes;
                        dr001.ComFis = dr801.X801_ComRes;
                        dr001.ProFis = dr801.X801_ProRes;
                    }
                    else
                    {
                        dr001.CodComFis = dr801.X801_CodComFis;
                        dr001.ComFis = dr801.X801_ComFis;
                        dr001.ProFis = dr801.X801_ProFis;
                        break;
                    }
                    break;

            }

            // A positive code is zero-padded to its source length (" 5" becomes "05") and its
            // description comes from _RetDesRegione. Otherwise the region is derived from ProFis,
            // which the switch has just set, so the switch must run first.
            if (Calcoli.ValShort(dr801.X801_CodReg) > 0)
            {
                if ( ! String.IsNullOrEmpty(dr801.X801_CodReg.Trim() ))
                    dr001.CodReg = dr801.X801_CodReg.Trim().PadLeft(dr801.X801_CodReg.Length,'0');
                dr001.DesReg = _RetDesRegione(dr001.CodReg);
            }
            else
            {
                _RetDatiRegione(dr001.ProFis, ref strCodReg, ref strDesReg);
                dr001.CodReg = strCodReg;
                dr001.DesReg = strDesReg;

            }
             
            dr001.FusioneComuniOld = dr801.X801_FusioneComuniOld;              

        }

        private void _ScriviDatiTel(dsAnagrafica740._740_001Row dr001, dsTmpTraPF.X801AnagraRow dr801)
        {
            dr001.Telefono = dr801.X801_Telefono;
            dr001.NumTelCel = dr801.X801_NumTelCel;
            // Uppercasing is switched off only around the e-mail and is then set to true, not
            // restored to its earlier value.
            dsAnagrafica740.UcaseString = false;
            dr001.EMail = dr801.X801_EMail;
            dsAnagrafica740.UcaseString = true;
        }
        /// <summary>
        /// Copies civil-status and related fields, with the date through DateTimeToString and
        /// LiqVol through OkBarr.
        /// </summary>
        private void _ScriviDatiCiv(dsAnagrafica740._740_001Row dr001, dsTmpTraPF.X801AnagraRow dr801)
        {
                    dr001.DatVarCiv = Tracont.DateTimeToString(dr801.X801_DatVarCiv);
                    dr001.StaCiv = dr801.X801_StaCiv;
                    dr001.AccEred=dr801.X801_AccEred;
                    dr001.LiqVol=Tracont.OkBarr(dr801.X801_LiqVol);
                    dr001.SatoLiq=dr801.X801_SatoLiq;
                    dr001.CessAtt=dr801.X801_CessAtt; 
                    dr001.CodEstContr=dr801.X801_CodEstContr;

        }
        private void _SCriviDatiRes(dsAnagrafica740._740_001Row dr001, dsTmpTraPF.X801AnagraRow dr801)
        {
            string strTipo = null;
            string strIndirizzo = null;
            string strNumCiv = null;
                    dr001.DatVarRes = Tracont.DateTimeToString( dr801.X801_DatVarRes);
                    dr001.CodComRes = dr801.X801_CodComRes;
                    dr001.ComRes = dr801.X801_ComRes;
                    dr001.ProRes = dr801.X801_ProRes;
                    dr001.CapRes = dr801.X801_CapRes;
                    // 5 is the longest text accepted as a house number.
                    _RetIndirizzo(dr801.X801_IndRes, 5, ref strTipo, ref strIndirizzo, ref strNumCiv);
                    dr001.TipoRes = strTipo;
                    dr001.IndRes =  strIndirizzo;
                    dr001.NumCivRes = strNumCiv;
                    dr001.FrazRes = dr801.X801_FrazRes;

        }
        /// <summary>
        /// Splits an address into type, name and number. For example "via Roma, 12" becomes "VIA
        /// ROMA, 12"; "VIA" is a known type, the last space gives "12", and the comma is dropped,
        /// leaving "ROMA". "PIAZZA DUOMO" gives type PIAZZA, name "DUOMO" and an empty number.
        /// </summary>
        private void _RetIndirizzo(string strStringa, int intLunNumCiv, ref string strTipo, ref string strIndirizzo, ref string strNumCiv)
        {
            Boolean lInd1 = false;
            bool lInd2 = false;

            // Entries start at index 1, so slot 0 stays null and Contains never matches the empty
            // strTipo.
            String[] strDimTipo = new string[48];
            int i;
            strStringa = strStringa.ToUpper();
           strDimTipo[1] = "VIALE"; 
           strDimTipo[2] ="VIA";
           strDimTipo[3]= "V.LE";
           strDimTipo[4]= "CORSO";
           strDimTipo[5]= "C.SO";
            strDimTipo[6]="PIAZZA";
           strDimTipo[7]= "P.ZZA";
           strDimTipo[8]= "LARGO";
           strDimTipo[9]= "V.";
           strDimTipo[10] = "P.";
            strDimTipo[11] ="CONTRADA";
            strDimTipo[12] ="C.DA";
            strDimTipo[13] ="VICOLO";
            strDimTipo[14] ="VIC.";
            strDimTipo[15] ="LOCALITA'";
            strDimTipo[16] = "LOCALITÀ";
            strDimTipo[17] = "LOCALITA";
            strDimTipo[18] = "LOC.";
            strDimTipo[19] = "STRADA";
            strDimTipo[20] = "STR.";
            strDimTipo[21] = "BANCHINA";
            strDimTipo[22] = "BIVIO";
            strDimTipo[23] = "BORGATA";
            strDimTipo[24] = "BORGO";
            strDimTipo[25] = "FOSSO";
            strDimTipo[26] = "GALLERIA";
            strDimTipo[27] = "GIARDINI";
            strDimTipo[28] = "LUNGOMARE";
            strDimTipo[29] = "PARCO";
            strDimTipo[30] = "PASSAGGIO";
            strDimTipo[31] = "PIAZZALE";
            strDimTipo[32] = "PIAZZETTA";
            strDimTipo[33] = "PIAZZOLA";
            strDimTipo[34] = "PONTE";
            strDimTipo[35] = "PONTILE";
            strDimTipo[36] = "PORTICI";
            strDimTipo[37] = "PORTO";
            strDimTipo[38] = "RIALTO";
            strDimTipo[39] = "RIO";
            strDimTipo[40] = "RIVIERA";
            strDimTipo[41] = "ROTONDA";
            strDimTipo[42] = "SALITA";
            strDimTipo[43] = "SCALA";
            strDimTipo[44] = "STAZIONE";
            strDimTipo[45] = "TRAVERSA";
            strDimTipo[46] = "VARCO";
            strDimTipo[47] = "VICO";
            
            string strWriString = strStringa.Trim();
            int intLen = strWriString.Length;
            strTipo = "";
            int intEnd = intLen;


            // The type candidate is the text before the first space. With no space, strTipo stays
            // "" and no type is taken.
            for (i = 0; i < intEnd; i++)
            {
               string  strSub = strWriString.Substring(i, 1);
               if (strSub == " ")
                {
                    strTipo = strWriString.Substring(0, i);
                    break;
                }
            }

            lInd2 = strDimTipo.Contains(strTipo);
            // A recognised type is removed from the front. An unknown word is kept and becomes
            // part of the name.
            if (!(lInd2)) strTipo = ""; else strWriString = strWriString.Substring(strTipo.Length);

            strWriString = strWriString.TrimStart();
            intLen = strWriString.Length;

            string strIndirizzoIntero = strWriString;

            strNumCiv = "";
            // The text after the last space is the house-number candidate. With no space left,
            // strIndirizzo keeps the caller's value until the check below replaces it.
            for (i = intLen- 1; i >= 0; i--)
            {
                string strSub = strWriString.Substring(i, 1);
                if (strSub == " ")
                {
                    strNumCiv = strWriString.Substring(i + 1); 
                    strIndirizzo = strWriString.Substring(0 , i).TrimEnd();
                    break;
                }
            }
            lInd1 = strNumCiv.Any( c => Char.IsNumber(c));
            // A candidate without any digit, or longer than intLunNumCiv, is rejected and the
            // whole remaining text becomes the name. "ROMA SNC" keeps "ROMA SNC" with no number,
            // and "ROMA 123456" does the same because the number is 6 characters.
            if (!(lInd1) || strNumCiv.Length > intLunNumCiv)
            { strIndirizzo = strIndirizzoIntero; strNumCiv = ""; }

            // A trailing comma is removed when StringExtensions.Right returns "," for the last
            // character.
            if (StringExtensions.Right(strIndirizzo,1) == ",") strIndirizzo = strIndirizzo.Substring(0, strIndirizzo.Length - 1); 
        }
    }
}
