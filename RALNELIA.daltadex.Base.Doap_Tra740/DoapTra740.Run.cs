/*
 * Imports a set of fixed-length text files into the current year's archive tables, driven entirely
 * by the command-line arguments handed to Run. Run parses the arguments into shared fields
 * (drives, source folder, archive number, origin), builds the working paths, checks user access
 * and loads messages and database settings. It then validates every source file's length with
 * _CheckFile before any data is moved. Only when no file check or conversion check has raised an
 * error does it transfer the anagraphic file first and the other sections afterwards, writing to
 * the log held in _swFileLog. _PrepareTable and _PrepareDate produce SQL fragments whose syntax
 * depends on the configured database type.
 */
using System;
using System.Data;
using System.Diagnostics;
using System.Windows.Forms;
using System.Linq;
using System.Text;
using System.IO;
using System.Data.OleDb;
using System.Threading.Tasks;
using System.Data.Odbc;

using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Serv_Utility;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.daltadex.Base.Serv_Persistenza;
using RALNELIA.Framework.CS.Base.Serv_Utility;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
    public partial class DoapTra740
    {
        #region " Properties "


        #endregion

        #region " Methods "

        /// <summary>
        /// Returns true only when the whole transfer block finishes without an exception; every
        /// validation failure, refused access or empty archive returns false, and a non-empty log
        /// file is printed when argument 6 is "1".
        /// </summary>
        public bool Run(string[] aCommandLine)
        {
            bool blnRet = false;
            // Set when "-ONLINE" appears anywhere in the arguments; it then forces the same origin
            // and file handling as shtCTB == 2.
            bool blnOnline = false;
            bool blnCreaAssociazione;
            string strTipoOperatore;
            string strStampaLog;
            Int16 shtPF = 0, // 0: CTB 1: PF
                  shtCTB = 0; // 0: terzi 1: Quatelor (anche parziale)
            Task myTask = null;

            // Gestione lancio da sessione ONLINE
            if (aCommandLine.Contains("-ONLINE"))
            {
                blnOnline = true;
                // Only the first "-ONLINE" is removed, so the remaining positional indexes line up
                // with an ordinary launch.
                int index = Array.IndexOf(aCommandLine, "-ONLINE");
                aCommandLine = aCommandLine.Where((e, i) => i != index).ToArray();
            }

            // Controlla la correttezza e il numero dei parametri
            if (aCommandLine.Length < 8)
            {
                // Index 0 is not read here; indexes 1 to 7 are required and 8 and 9 are optional.
                MessageBox.Show("Non sono stati indicati tutti i parametri di lancio");
                return false;
            }


            // Parametri di lancio

            // Doppia colonna (variabili globali) per i 2 Drive
            _strDrvPrg740 = aCommandLine[1].Left(1) + ":";
            // Only the first character of each drive argument is kept and a colon is added, so "D"
            // and "D:\ANY" both give "D:".
            _strDrvArc740 = aCommandLine[2].Left(1) + ":";

            _strDCon = aCommandLine[3];
            // The source path comes in with '~' in place of spaces, so "C:\MY~DATA" becomes "C:\MY
            // DATA".
            _strDCon = _strDCon.Replace('~', ' ');
            _strNumArc740 = aCommandLine[4];
            strTipoOperatore = aCommandLine[5];
            strStampaLog = aCommandLine[6];
            // Only the exact string "1" turns on the association step; any other value leaves it
            // off.
            blnCreaAssociazione = (aCommandLine[7] == "1");

            if (aCommandLine.Length >= 9)
            {
                // A missing argument leaves the value at 0.
                shtPF = Calcoli.ValShort(aCommandLine[8]);
            }
            if (aCommandLine.Length >= 10)
                shtCTB = Calcoli.ValShort(aCommandLine[9]);

            bool blnGestTraFile = true;
            string strLancioTraFile = "0";

            _eProvenienza = Provenienza.CTB_Terzi;

            // Online launches and shtCTB == 2 turn off blnGestTraFile and mark the origin as
            // CTB_Quatelor; shtCTB == 1 turns it off only when shtPF is non-zero.
            if (shtCTB == 2 || blnOnline)
            {
                blnGestTraFile = false;
                strLancioTraFile = "1";
                _eProvenienza = Provenienza.CTB_Quatelor;
            }
            else if (shtCTB == 1 && shtPF != 0)
                blnGestTraFile = false;
            // A non-zero shtPF also forces CTB_Quatelor, even when shtCTB would have left the
            // origin as CTB_Terzi.
            if (shtPF != 0)
            {
                strLancioTraFile = "1";
                _eProvenienza = Provenienza.CTB_Quatelor;
            }

            // Splits the source path into drive letter and folder. For "C:\MY DATA" the backslash
            // is at index 2, so _strPCon is "\MY DATA" and _strDCon becomes "C"; with no
            // backslash, or one at index 0, the folder is the root "\".
            int intIndex = _strDCon.IndexOf("\\");

            if (intIndex > 0)
                _strPCon = _strDCon.Substring(intIndex, _strDCon.Length - intIndex);
            else
                _strPCon = "\\";
            _strDCon = _strDCon.Left(1);
            // An empty result ends the run; strProg is the root folder under which every path
            // below is built.
            string strProg = SHRGestioneUtenti.GetPathRootSetup(_strDrvArc740);
            if (string.IsNullOrEmpty(strProg))
                return false;

            // Gives "\<root>\<current year>\740-<current year>", without a drive letter; each use
            // adds either _strDrvPrg740 or _strDrvArc740 in front.
            CommonLibrary.Path.Prg = "\\" + strProg + "\\" + CommonLibrary.Ambient.Anno_Corr + "\\740-" + CommonLibrary.Ambient.Anno_Corr;
            CommonLibrary.Path.Tab = System.IO.Path.Combine(CommonLibrary.Path.Prg, "ARCHIVI");
            CommonLibrary.Path.Log = System.IO.Path.Combine(CommonLibrary.Path.Tab, "LOG");
            CommonLibrary.Path.Elab = System.IO.Path.Combine(CommonLibrary.Path.Tab, "ELAB");
            CommonLibrary.Path.Tmp = System.IO.Path.Combine(CommonLibrary.Path.Tab, "TMP");
            CommonLibrary.Path.Cfg = System.IO.Path.Combine(CommonLibrary.Path.Tab, "CFG");
            CommonLibrary.Path.Arc = System.IO.Path.Combine(CommonLibrary.Path.Tab, "xxx");

            // Crea delle directory di lavoro, compreso l'archivio 
            Utils.CreatePath(_strDrvArc740, _strNumArc740);

            // Input param: path dove si trovano i file di configurazione
            _PrepareMessaggiXML(_strDrvPrg740 + CommonLibrary.Path.Prg);
            // Messages and database settings are loaded only on the first call, so they must be
            // ready before _objConf is used in any MessageBox text or _objDbConfig is used in the
            // SQL helpers.
            _PrepareDBConfig(Path.Combine(_strDrvPrg740 + Path.DirectorySeparatorChar, strProg));

            Stopwatch sw = new Stopwatch();
            sw.Reset();
            sw.Start();


            // Controllo Accesso Utenti 
            bool blnAccesso = false;

            // The year values are copied before any access call, because the access methods below
            // are passed ProcedureAnno.CORR.
            SHRGestioneUtenti.ANNO_PREC = CommonLibrary.Ambient.Anno_Prec;
            SHRGestioneUtenti.ANNO_CORR = CommonLibrary.Ambient.Anno_Corr;

            // A non-zero shtPF is passed on as the user number; otherwise a temporary user is
            // created and the user interface is prepared, and a failure there ends the run.
            if (shtPF != 0)
                blnAccesso = SHRGestioneUtenti.Accesso_NumUtente(_strDrvArc740, shtPF, SHRGestioneUtenti.Procedure.PROG, SHRGestioneUtenti.ProcedureAnno.CORR);
            else
            {
                blnAccesso = SHRGestioneUtenti.Accesso_UtenteTemp(_strDrvArc740, strProg, SHRGestioneUtenti.Procedure.PROG, SHRGestioneUtenti.ProcedureAnno.CORR);

                object objUtenti = SHRGestioneUtenti.UtentiInterface;

                if (!Configuration.PrepareUtenti(objUtenti, SHRGestioneUtenti.Procedure.PROG, SHRGestioneUtenti.ProcedureAnno.CORR))
                    return false;
            }
            if (!blnAccesso)
                return false;

            _objProgram = SHRGestioneUtenti.GetProg(SHRGestioneUtenti.Procedure.PROG, SHRGestioneUtenti.ProcedureAnno.CORR, "");

            sw.Stop();

            // Must run before the first BeginTime_Net, because _objProfile is created lazily.
            _PrepareProfile();

            _objProfile.BeginTime_Net();

            if (!Utils.CopiaFilesDaInstallazioneInArchivi(
                                                        _objProgram.Drive,
                                                        _objProgram.ArchiveDrive,
                                                        _objProgram.CompletePath))
                return false;

            // Metto i campi dei tracciati principali in dei dataset
            string[] strElenco = new string[] { "Tabella", "NomeCampo" };
            // Field names of the main record layouts are read from CODCAMPI.XML, using the columns
            // "Tabella" and "NomeCampo".
            _dsCodCampiPrincipale = Utils.ReaddsCodCampi(Path.Combine(_strDrvPrg740 + CommonLibrary.Path.Prg, "CODCAMPI.XML"), strElenco);

            bool ok = true;

            // Controllo che esistano le directory di archivio specificate
            if (ok)
            {
                if (!Utils.QppDirExist(_strDrvArc740 + CommonLibrary.Path.Tab))
                {
                    MessageBox.Show(_objConf.GetStringa("95149").Replace("%1", "ARCHIVI").Replace("%2", _strDrvArc740 + CommonLibrary.Path.Tab));
                    ok = false;
                }
            }

            if (!ok)
                return false;

            string strNomeFileTraA = Utils.CreateFullNameFile(FileTypeForCreate.LogForImport, "IMPOR", ".TXT", false, null);


            // A user number of 0 means access did not yield a usable user, so the run stops and
            // the import log is printed if requested.
            if (SHRGestioneUtenti.User.Number == 0)
            {
                // Non ci sono i presupposti per continuare
                if (strStampaLog == "1")
                    Utils.PrintFile(strNomeFileTraA, true, _strDrvPrg740);
                _objProfile.EndTime_Net("Tempo Totale TRACONT");
                return false;
            }

            dsAnagrafica740 = new dsAnagrafica740();

            {
                int num;
                // Normalises the archive number to three digits: "7" becomes "007", while a
                // non-numeric value or one above 999 falls back to "001".
                if (int.TryParse(_strNumArc740, out num) && (num <= 999))
                    _strNumArc740 = num.ToString().PadLeft(3, '0');
                else
                    _strNumArc740 = "001";

                // An empty target archive shows a message and ends the run before any source file
                // is opened.
                if (Utils.ArchivioVuoto(dsAnagrafica740._740_001.TableName, dsAnagrafica740._740_001.NomeDatabase, _strNumArc740, false))
                {
                    MessageBox.Show(_objConf.GetStringa("972").Replace("%1", CommonLibrary.Ambient.Anno_Corr));
                    return false;
                }
            }
            _objProfile.BeginTime_Net();

            _dsTmpTraPF = new dsTmpTraPF();

            // Error codes shared by the checks: 1 means a length mismatch, 2 means the file found
            // has an extension, and 3 means a conversion was detected. Each call can overwrite the
            // value left by an earlier one, and any non-zero value skips the transfer.
            int intErrore = 0;
            // The expected record size is the table's record length plus 2 bytes.
            _CheckFile(_strDCon, _strPCon, "740-ANA", _dsTmpTraPF.X801Anagra.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-E", _dsTmpTraPF.X802RE.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-EC", _dsTmpTraPF.X810EC.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-F", _dsTmpTraPF.X804RF.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-G", _dsTmpTraPF.X803RG.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-AC1", _dsTmpTraPF.X807AC1.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-AC2", _dsTmpTraPF.X808AC2.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-ACC", _dsTmpTraPF.X813Acc.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-D", _dsTmpTraPF.X814RD.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-LM", _dsTmpTraPF.X815LM.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-RS", _dsTmpTraPF.X818RS.RetLenTab + 2, ref intErrore);
            _CheckFile(_strDCon, _strPCon, "740-RX", _dsTmpTraPF.X817RX.RetLenTab + 2, ref intErrore);
            _objProfile.EndTime_Net("Controllo correttezza file ASCII");

            // Devo prima verificare la conversione VS EURO perchè se esiste una conversione sono costretto
            // a tralasciare il trasferimento di alcun quadro poichè non esiste il transcodificatore per queste misure.
            if (_CheckConversione(dsAnagrafica740._740_001.TableName))
            {
                // Blocks the transfer like a file error; the message box is skipped when the log
                // is being printed.
                intErrore = 3;
                if (strStampaLog != "1")
                    MessageBox.Show(_objConf.GetStringa("95213"));
            }
            if (blnCreaAssociazione)
            {
                string strFile = _strDrvPrg740 + @"\" + Path.Combine(strProg, CommonLibrary.Ambient.Anno_Corr, "IMP-" + CommonLibrary.Ambient.Anno_Corr);
                strFile += @"\RALNELIA.Imp.Base.Doap_TraImpMini.dll";
                // The association runs asynchronously with the same argument array, now without
                // "-ONLINE", and is awaited just before Run returns.
                if (File.Exists(strFile))
                    if (File.Exists(strFile))
                        myTask = _RunTraImpMini_Async(strFile, aCommandLine);
            }

            // The file is overwritten on each run and written with the system default encoding;
            // _swFileLog shares the same writer with the transfer methods.
            StreamWriter pwFileLog = new StreamWriter(strNomeFileTraA, false, System.Text.Encoding.Default);
            _swFileLog = pwFileLog;
            _Message(pwFileLog, "", 0, "", "", "", "");
            // Codes 2 and 3 are written to the log, while code 1 was already reported by
            // _CheckFile through a message box.
            if (intErrore == 2)
                _Message(pwFileLog, "", 8, "  ", new string(' ', 17), " ", "");
            if (intErrore == 3)
                _Message(pwFileLog, "", 9, "  ", new string(' ', 17), " ", "");


            _RetElencoDich();
            _tabRow070 = _RdTab070();

            // Nothing is transferred unless every file check passed and no conversion was found;
            // the log is still closed and printed either way.
            if (intErrore == 0)
            {
                // Preparo l'evento che servirà a far visualizzare al programma finale la barra di avanzamento
                _objTrasferimentiEventHandler = new TrasferimentiEventHandler();
                // Rebuilt as "C:\MY DATA\" so that it can be prefixed directly to the file names.
                string strPathCon = _strDCon + ":" + _strPCon + @"\";

                // Preparo in memoria le tabelle delle Regioni, Provincie
                _LoadTabRegioni();
                _LoadTabProvince();

                // Comincio a trasferire
                try
                {
                    _objProfile.BeginTime_Net();
                    // The anagraphic data goes first: it is written, merged back into
                    // dsAnagrafica740 and the declaration list is reloaded, so that the later
                    // sections can find the declarations that were just saved.
                    _TrasAnagrafica(pwFileLog, strPathCon + "740-ANA", blnGestTraFile);
                    dsAnagrafica740 = (dsAnagrafica740)GestioneDataSet.EseguiMerge(dsAnagrafica740, (dsAnagrafica740)AcdaBase.ScriviDati(dsAnagrafica740));
                    _RetElencoDich();
                    _objProfile.EndTime_Net("740-ANA");

                    _objProfile.BeginTime_Net();
                    // The sections run in a fixed order, each timed separately, and all receive
                    // the same file handling flag and operator type.
                    _TrasQuadri(pwFileLog, strPathCon, "740-D", _dsTmpTraPF.X814RD.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-D");

                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-E", _dsTmpTraPF.X802RE.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-E");
                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-F", _dsTmpTraPF.X804RF.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-F");
                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-G", _dsTmpTraPF.X803RG.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-G");

                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-AC1", _dsTmpTraPF.X807AC1.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-AC1");
                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-AC2", _dsTmpTraPF.X808AC2.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-AC2");

                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-EC", _dsTmpTraPF.X810EC.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-EC");

                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-ACC", _dsTmpTraPF.X813Acc.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-ACC");

                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-LM", _dsTmpTraPF.X815LM.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-LM");

                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-RX", _dsTmpTraPF.X817RX.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-RX");

                    _objProfile.BeginTime_Net();
                    _TrasQuadri(pwFileLog, strPathCon, "740-RS", _dsTmpTraPF.X818RS.TableName, blnGestTraFile, strTipoOperatore);
                    _objProfile.EndTime_Net("740-RS");

                    // A second write saves the anagraphic changes made while the sections were
                    // transferred; the containers are saved after it.
                    dsAnagrafica740 = (dsAnagrafica740)GestioneDataSet.EseguiMerge(dsAnagrafica740, (dsAnagrafica740)AcdaBase.ScriviDati(dsAnagrafica740));

                    // Salviamo gli eventuali contenitori
                    foreach (DataSetBase ds in _objDsContanier.colContainer.Values)
                        if (ds != null)
                            AcdaBase.ScriviDati(ds);
                    blnRet = true;
                }
                catch (Exception e)
                {
                    // An exception leaves blnRet false. For CTB_Terzi it is only shown, while for
                    // other origins it propagates to the caller.
                    if (_eProvenienza == Provenienza.CTB_Terzi)
                        MessageBox.Show(e.Message);
                    else
                        throw e;
                }
                finally
                {
                    // Unlocks every record listed as locked during the transfer, whether or not it
                    // succeeded.
                    foreach (var item in _objDsContanier.lstLockedDich)
                        SHRGestioneUtenti.UnLockRecord(item, 1, true, "ARC", _strNumArc740, SHRGestioneUtenti.Procedure.PROG, SHRGestioneUtenti.ProcedureAnno.CORR);
                }
            }
            pwFileLog.Close();


            if (strStampaLog == "1")
                Utils.PrintFile(strNomeFileTraA, true, _strDrvPrg740);

            _objProfile.EndTime_Net("Tempo Totale TRACONT");

            // Run does not return until the association task has ended.
            if (myTask != null)
                Task.WaitAll(myTask);
            return blnRet;
        }

        /// <summary>
        /// Creates the shared profiler once, with timing logging enabled, and leaves an existing
        /// instance untouched.
        /// </summary>
        private static void _PrepareProfile()
        {
            if (_objProfile == null)
            {
                _objProfile = new Profile();
                _objProfile.EnableLogTiming_Net(null);
            }
        }

        /// <summary>
        /// Prefixes a table with its database when each database is separate: SQL Server gives
        /// "[DB]..T" and MySQL gives "`DB`.T". Any other combination returns the table name alone.
        /// </summary>
        private string _PrepareTable(string strDatabase, string strTable)
        {
            string strRet = "";
            string strInit = "";

            if (!_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.SqlServer)
            {
                strInit = "[" + strDatabase + "]..";
            }
            else if (!_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.MySql)
            {
                strInit = "`" + strDatabase + "`.";
            }
            else if ((_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.MySql) ||
                            ((_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.MySql)))
            {
                strInit = "";
            }

            strRet = strInit + strTable;

            return strRet;
        }

        /// <summary>
        /// Wraps a day-first date string in the conversion function of the configured database;
        /// style 105 in SQL Server reads dd-mm-yyyy. Any other database type returns an empty
        /// string.
        /// </summary>
        private string _PrepareDate(string strDate)
        {

            string strRet = "";

            if (_objDbConfig.TipoSql == DbConfig.enSupportedSql.SqlServer)
            {
                strRet = "CONVERT(datetime,'" + strDate + "',105)";
            }
            else if (_objDbConfig.TipoSql == DbConfig.enSupportedSql.MySql)
            {
                strRet = "STR_TO_DATE('" + strDate + "','%d/%m/%Y %H:%i:%s')";
            }
            else if (_objDbConfig.TipoSql == DbConfig.enSupportedSql.Oracle)
            {
                strRet = "TO_DATE('" + strDate + "', 'DD/MM/YYYY HH24:MI:SS')";
            }
            return strRet;
        }

        /// <summary>
        /// Returns true when the anagraphic timestamp is later than the program's date and time.
        /// Both are compared as 14-digit strings, yyyyMMdd followed by HHmmss.
        /// </summary>
        private bool _CheckDataOraVar(DateTime dtDataVarAnag, string strDataVarPrg, string strOraVarPrg)
        {
            string strDatasiComodo = dtDataVarAnag.ToString("yyyyMMdd") + dtDataVarAnag.ToString("HHmmss");
            string strDataPrg = "";
            // A blank date becomes "00000000" and a blank time "000000", so with both blank any
            // real timestamp compares greater and the result is true.
            if (!string.IsNullOrEmpty(strDataVarPrg.Trim()))
                strDataPrg = Calcoli.GiraDataGGMMAAAA(strDataVarPrg);
            else
                strDataPrg = "00000000";
            if (!string.IsNullOrEmpty(strOraVarPrg.Trim()))
                strDataPrg += strOraVarPrg;
            else
                strDataPrg += "000000";
            bool blnRet;
            if (strDatasiComodo.CompareTo(strDataPrg) > 0)
                blnRet = true;
            else
                blnRet = false;
            return blnRet;
        }

        /// <summary>
        /// Loads the messages only on the first call, so any later call with a different folder has
        /// no effect.
        /// </summary>
        private void _PrepareMessaggiXML(string strDir)
        {
            if (_objConf == null)
            {
                _objConf = new Configuration();
                _objConf.LoadMsgFromXml(Path.Combine(strDir, "MESSAGGI.XML"));
            }
        }

        /// <summary>
        /// Built once; later calls keep the first configuration.
        /// </summary>
        private void _PrepareDBConfig(string strDir)
        {
            // Inizializzo la configurazione degli accessi ai vari dati, quali le connessioni, il db da utilizzare
            if (_objDbConfig == null)
                _objDbConfig = Configuration.InitializeDbConfig(strDir);
        }

        /// <summary>
        /// Sets intErrore when a source file's size does not fit whole records, and leaves it
        /// unchanged when no matching file is found.
        /// </summary>
        private void _CheckFile(string strDCon, string strPCon, string strNomeFile, long lngLenRec, ref int intErrore)
        {
            string strPathCon = strDCon + ":" + strPCon + @"\";

            // Esiste il file ?
            string[] strFileNames = Directory.GetFiles(strPathCon, strNomeFile + ".*");

            // Only the first match returned by GetFiles is checked.
            if (strFileNames != null)
                if (strFileNames.Length != 0)
                {
                    // A file with no dot in its name gets the size check, while a match that has
                    // an extension sets code 2 and its size is not checked.
                    if (!Path.GetFileName(strFileNames[0]).Contains('.'))
                    {
                        FileInfo fi = new FileInfo(strFileNames[0]);
                        long lngFileLen = fi.Length;
                        // For a record size of 102, a file of 306 bytes leaves remainder 0 and
                        // passes, a file of 307 bytes leaves remainder 1 and depends on its last
                        // byte, and a file of 308 bytes fails.
                        long lngResto = lngFileLen % lngLenRec;

                        if (lngResto != 0)
                        {
                            if (lngResto == 1)
                            {
                                //  Verifico se l'ultimo byte è il carattere di 'fine file' (SUB)
                                using (BinaryReader br = new BinaryReader(File.Open(strFileNames[0], FileMode.Open)))
                                {
                                    // Reads only the final byte of the file.
                                    long lngFilePosition = fi.Length - 1;
                                    br.BaseStream.Seek(lngFilePosition, SeekOrigin.Begin);

                                    byte[] bytTmp = new byte[1];

                                    // Leggo un byte
                                    br.Read(bytTmp, 0, 1);
                                    if (Convert.ToChar(bytTmp[0]) != (char)26)
                                    {
                                        intErrore = 1;
                                        MessageBox.Show(_objConf.GetStringa("95147").Replace("%1", strNomeFile));
                                    }
                                }
                            }
                            else
                            {
                                intErrore = 1;
                                MessageBox.Show(_objConf.GetStringa("95147").Replace("%1", strNomeFile));
                            }
                        }
                    }
                    else
                    {
                        // Code 2 is not shown to the user here; Run writes it to the log.
                        intErrore = 2;
                    }
                }
        }



        #endregion
    }
}
