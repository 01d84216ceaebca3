/*
 * Copies data taken from the accounting record (an X801AnagraRow) into the return's personal-data
 * row (_drAnagragrafica740) and its compiled-sections row (_drQuadriCompilati740), sets the
 * default checklist marks, stamps date, time and operator of each change, and writes a fixed-width
 * text report of how each recovery went. _VarFro drives the change flow: it always writes the
 * period dates, writes each other section only when its source flag or date is set, then the error
 * flag, then the change stamp. Several methods write the same two row fields, so the order of
 * calls decides which marks win. _Message must be called with number 0 first so that the header
 * and column layout come before the data lines.
 */
using System;
using System.IO;
using Bridator.daltadex.Base.Serv_Persistenza;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;
using RALNELIA.Framework.CS.Base.Serv_Utility;
using Bridator.Framework.Base.Pres_Utenti;
using System.Windows.Forms;
namespace RALNELIA.daltadex.Base.Doap_Tra740
{
    public partial class DoapTra740
    {
        /// <summary>
        /// Scrive i dati dal tracciato al quadro A
        /// </summary>
        /// <param name="dr001"></param>
        /// <param name="dr801"></param>
        private void _ScriviDatiEsercizio(dsAnagrafica740._740_001Row dr001, dsTmpTraPF.X801AnagraRow dr801)
        {
            // Both source dates go through DateTimeToString and then GiraDataGGMMAAAA before being
            // compared or stored.
            string strExDal = Calcoli.GiraDataGGMMAAAA(Tracont.DateTimeToString(dr801.X801_ImpDal));
            string strExAl = Calcoli.GiraDataGGMMAAAA(Tracont.DateTimeToString(dr801.X801_ImpAl));
            // A start date is copied only when the target is still empty and the source gave a
            // value, so a date already on the return is never overwritten.
            if (String.IsNullOrEmpty(dr001.ImpDal) && !String.IsNullOrEmpty(strExDal))
                dr001.ImpDal = strExDal;
            if (String.IsNullOrEmpty(dr001.ImpAl) && !String.IsNullOrEmpty(strExAl))
                dr001.ImpAl = strExAl;
        }
        private void _ScriviIntErrCont(dsAnagrafica740._740_088Row dr088, dsTmpTraPF.X801AnagraRow dr801)
        {
            // The flag is copied only when the source reads "X", so a blank source never clears a
            // flag that is already set on the target row.
            if (Tracont.OkBarr(dr801.X801_IntErroriCont) == "X")
                dr088.IntErroriCont = Tracont.OkBarr(dr801.X801_IntErroriCont);

        }
        /// <summary>
        /// Scrive i dati da barrare nel tracciato record di Variazione    
        /// 
        /// </summary>
        /// <param name="dr801"></param>
        private void _VarFro(dsTmpTraPF.X801AnagraRow dr801)
        {
            // Both rows come from shared fields, so the changes land directly on the rows this
            // class holds.
            dsAnagrafica740._740_001Row dr001 = _drAnagragrafica740;
            dsAnagrafica740._740_088Row dr088 = _drQuadriCompilati740;
            _ScriviDatiEsercizio(dr001, dr801);
            // A date counts as present when its string form is not blank after Trim, so an unset
            // date skips the residence section.
            if (Tracont.DateTimeToString(dr801.X801_DatVarRes).Trim() != "")
                _SCriviDatiRes(dr001, dr801);
            if (Tracont.DateTimeToString(dr801.X801_DatVarCiv).Trim() != "")
                _ScriviDatiCiv(dr001, dr801);
            if (dr801.X801_VarTel)
                _ScriviDatiTel(dr001, dr801);
            if (dr801.X801_BarVarFisc)
                _ScriviDatiFis0101(dr001, dr801, "A");
            if (dr801.X801_BarVarFisc2)
                _ScriviDatiFis2(dr001, dr801);
            if (dr801.X801_VarStuPar)
                _ScriviDatiStuPar(dr088, dr801);
            // The contact-error flag and the change stamp run on every call, whichever sections
            // above were written.
            _ScriviIntErrCont(dr088, dr801);
            _AggDatiUltVarDich(dr088);


        }
        private void _AggDatiUltVarDich(dsAnagrafica740._740_088Row dr088)
        {
            // Records the date, time and operator alias of the last change on the
            // compiled-sections row, overwriting any earlier stamp.
            dr088.Var_Data = Calcoli.RetCurDate();
            dr088.Var_Ora = Calcoli.RetCurTime();
            dr088.Var_SiglaOp = SHRGestioneUtenti.User.Alias;
        }
        private void _InsDatiDefaultCheckList(dsAnagrafica740._740_088Row dr088)
        {
            // Every checklist item starts as "No"; the blocks below then replace some of these
            // marks, so they must run after this list.
            dr088.ChkLst_LettNo = "X";
            dr088.ChkLst_DocNo = "X";
            dr088.ChkLst_ConvNo = "X";
            dr088.ChkLst_AnagNo = "X";
            dr088.ChkLst_RappNo = "X";
            dr088.ChkLst_ImpFamNo = "X";
            dr088.ChkLst_AzConNo = "X";
            dr088.ChkLst_PartNo = "X";
            dr088.ChkLst_TraDaF24No = "X";
            dr088.ChkLst_GetImmoNo = "X";
            dr088.ChkLst_Tra760No = "X";
            dr088.ChkLst_TraImpNo = "X";
            dr088.ChkLst_TraContNo = "X";
            dr088.ChkLst_PagheNo = "X";
            dr088.ChkLst_PercDetrNo = "X";
            dr088.ChkLst_MinimiNo = "X";
            dr088.ChkLst_ISANo = "X";
            dr088.ChkLst_Scelta85No = "X";
            dr088.ChkLst_AnomNo = "X";
            dr088.ChkLst_CompNo = "X";
            dr088.ChkLst_TraInF24No = "X";
            dr088.ChkLst_QuaVerNo = "X";
            dr088.ChkLst_LettSalNo = "X";
            dr088.ChkLst_LettAccNo = "X";
            dr088.ChkLst_ImpTelNo = "X";
            dr088.ChkLst_AbLasNo = "X";
            dr088.ChkLst_FornTempNo = "X";
            dr088.ChkLst_FornNo = "X";
            dr088.ChkLst_Tra750No = "X";
            dr088.ChkLst_TraIvaNo = "X";
            dr088.ChkLst_RegCSNo = "X";
            // When GestAnagra is anything other than 1, the five personal-data items (Anag, Rapp,
            // ImpFam, AzCon, Part) lose the "No" mark set above and become "not needed".
            if (_tabRow070.GestAnagra != 1)
            {
                dr088.ChkLst_AnagYes = " ";
                dr088.ChkLst_AnagNo = " ";
                dr088.ChkLst_AnagUnNec = "X";
                dr088.ChkLst_RappYes = " ";
                dr088.ChkLst_RappNo = " ";
                dr088.ChkLst_RappUnNec = "X";
                dr088.ChkLst_ImpFamYes = " ";
                dr088.ChkLst_ImpFamNo = " ";
                dr088.ChkLst_ImpFamUnNec = "X";
                dr088.ChkLst_AzConYes = " ";
                dr088.ChkLst_AzConNo = " ";
                dr088.ChkLst_AzConUnNec = "X";
                dr088.ChkLst_PartYes = " ";
                dr088.ChkLst_PartNo = " ";
                dr088.ChkLst_PartUnNec = "X";
            }
            // Conv, ImpCaFi and ImpPDS are set to "not needed" whatever GestAnagra holds, which
            // overrides the "No" given to Conv above.
            dr088.ChkLst_ConvYes = " ";
            dr088.ChkLst_ConvNo = " ";
            dr088.ChkLst_ConvUnNec = "X";
            dr088.ChkLst_ImpCaFiYes = " ";
            dr088.ChkLst_ImpCaFiNo = " ";
            dr088.ChkLst_ImpCaFiUnNec = "X";
            dr088.ChkLst_ImpPDSYes = " ";
            dr088.ChkLst_ImpPDSNo = " ";
            dr088.ChkLst_ImpPDSUnNec = "X";
            // ConsideraVersato takes the F24SoloVers value from the same settings row that
            // supplies GestAnagra.
            dr088.ConsideraVersato = _tabRow070.F24SoloVers;
        }
        private void _ScriviDatiStuPar(dsAnagrafica740._740_088Row dr088, dsTmpTraPF.X801AnagraRow dr801)
        {
            // Both fields pass through OkBarr, unlike _ScriviIntErrCont, so whatever OkBarr
            // returns is written here even if it is blank.
            dr088.ImprGiovMob = Tracont.OkBarr(dr801.X801_ImprGiovMob);
            dr088.RegimeForfettario = Tracont.OkBarr(dr801.X801_RegimeForfettario);
        }
        private void _W_UpdAnagrafica()
        {
            // The result code defaults to 0 and the later checks each overwrite it, so the last
            // matching check wins.
            Int16 nw_ReddIrap = 0;
            // Pending types are applied only when non-zero, so a zero pending value leaves the
            // stored type as it was.
            if (_shrmTipoDich != 0)
                _drAnagragrafica740.TipoDich = _shrmTipoDich;
            if (_shrmTipoDich_Irap != 0)
                _drAnagragrafica740.TipoDich_IRAP = _shrmTipoDich_Irap;
            // This assignment gives the same 0 as the default: with only the income type set,
            // ReddIrap stays 0.
            if (_drAnagragrafica740.TipoDich != 0)
                nw_ReddIrap = 0;
            // Example: TipoDich 0 and TipoDich_IRAP 2 give 1; both non-zero give 2 from the check
            // below; both zero give 0.
            if (_drAnagragrafica740.TipoDich_IRAP != 0)
                nw_ReddIrap = 1;
            if (_drAnagragrafica740.TipoDich != 0 && _drAnagragrafica740.TipoDich_IRAP != 0)
                nw_ReddIrap = 2;
            _drAnagragrafica740.ReddIrap = nw_ReddIrap;
            // The pending types are reset once applied, so a second call without new values does
            // not apply them again.
            _shrmTipoDich = 0;
            _shrmTipoDich_Irap = 0;
        }
        private void _WriteChkListContab()
        {
            // Marks the accounting-transfer item as "Yes" and clears its other two marks,
            // replacing the default "No"; if the checklist defaults run after this, they undo it.
            _drQuadriCompilati740.ChkLst_TraContYes = "X";
            _drQuadriCompilati740.ChkLst_TraContNo = " ";
            _drQuadriCompilati740.ChkLst_TraContUnNec = " ";
        }
        /// <summary>
        /// Gestisce i dati per ultima operazione quadro RE/RF/RG
        /// </summary>
        private void _AggDatiUltVarQuaRERFRG()
        {
            // Stamps date and time only, unlike _AggDatiUltVarDich, which also records the
            // operator.
            _drQuadriCompilati740.DatVarRERFRG = Calcoli.RetCurDate();
            _drQuadriCompilati740.OraVarRERFRG = Calcoli.RetCurTime();
        }
        private void _WriteDataChkListContab()
        {
            // Separate date and time fields for the accounting checklist, so this stamp does not
            // change Var_Data or Var_Ora.
            _drQuadriCompilati740.Var_DataContab = Calcoli.RetCurDate();
            _drQuadriCompilati740.Var_OraContab = Calcoli.RetCurTime();
        }
        /// <summary>
        /// Writes one report line per call through objStreamWriter: number 0 writes the header
        /// block and the other numbers write one data row each. A number with no case below writes
        /// nothing. Rows use the same nine columns as the header: return code, start and end date,
        /// type, simulation mark, tax code, section, recovered mark and a message 57 characters
        /// wide.
        /// </summary>
        private void _Message(StreamWriter objStreamWriter, string strWDich, int intNumMsg, string strQuadro, string strCodFis, string strQuaErr = "", string strValue = "")
        {
            String strTxt = "";
            String strMessage = "";
            string strRow = "";
            string strUEB = "";
            String strSimulazione = "";
            String strWTipoDich = " ";
            String strAppo = " ";
            String strDatIni = new string(' ', 10);
            String strMessaggio = " ";
            String strDatFin = new string(' ', 10);
            String strValoreConArrotondamenti = "";
            // Width of the last column, matching the "MANCATO RECUPERO" heading and its dash rule
            // in the header.
            const int intLunghezza = 57;
            // PadRight only lengthens, so "12" becomes "1200" while a code of four or more
            // characters stays as it is; the column is six wide only for four-character codes.
            strWDich = strWDich.PadRight(4, '0');
            // Both dates default to ten spaces and, when the field has a value, go through the
            // ##/##/#### mask, which is also ten wide, so the date columns stay aligned either
            // way.
            if (!String.IsNullOrEmpty(_strIniEs))
                strDatIni = Calcoli.FormattaDato(_strIniEs, "##/##/####");
            if (!String.IsNullOrEmpty(_strFinEs))
                strDatFin = Calcoli.FormattaDato(_strFinEs, "##/##/####");
            // Trim and then PadRight(1) give at least one character, so an empty simulation flag
            // prints as a blank in the one-wide S column.
            strSimulazione = _strSimulazione.Trim().PadRight(1, ' ');
            // The return type becomes the single letter explained in the header legend; a type
            // with no case keeps the blank default.
            switch (_shrTipoDichiarazione)
            {
                case (int)ES529.TipoDichiarazione.Ordinaria:
                    strWTipoDich = "O";
                    break;
                case (int)ES529.TipoDichiarazione.Corretta:
                    strWTipoDich = "C";
                    break;
                case (int)ES529.TipoDichiarazione.Integrativa:
                    strWTipoDich = "I";
                    break;
                case (int)ES529.TipoDichiarazione.Rettificativa:
                    strWTipoDich = "R";
                    break;
                case (int)ES529.TipoDichiarazione.IntegrativaArt2c10:
                    strWTipoDich = "A";
                    break;
            }
            // Short section codes are turned into readable labels; a code with no case keeps its
            // own text, which is then padded like the rest.
            switch (strQuadro.Trim())
            {
                case "A":
                    strQuadro = "Frontespizio";
                    break;
                case "D":
                    strQuadro = "Quadro RD";
                    break;
                case "E":
                    strQuadro = "RE/Dati x ISA";
                    break;
                case "F":
                    strQuadro = "RF/Dati x ISA";
                    break;
                case "G":
                    strQuadro = "RG/Dati x ISA";
                    break;
                case "I":
                    strQuadro = "Quadro IQ";
                    break;
                case "C1":
                    strQuadro = "Quadro AC";
                    break;
                case "C2":
                    strQuadro = "Quadro AC-For";
                    break;
                case "EC":
                    strQuadro = "Ex quadro EC";
                    break;
                case "RN":
                    strQuadro = "Acconti";
                    break;
                case "LM":
                    strQuadro = "QUADRO LM";
                    break;
                case "IS":
                    strQuadro = "Quadro IS Sez. X";
                    break;
                case "RX":
                    strQuadro = "Quadro RX";
                    break;
                case "RS":
                    strQuadro = "Quadro RS Obbl.";
                    break;
                case "EX":
                    strQuadro = "Quadro IS I/II";
                    break;
            }
            // Padding makes the section column 17 wide for every label above; a longer unmapped
            // code would not be cut and would shift the later columns.
            strQuadro = strQuadro.PadRight(17, ' ');

            // Cases 2, 3, 5, 8 and 10 print "----" in place of the return code, while the other
            // row cases print strWDich.
            switch (intNumMsg)
            {
                case 0:
                    // The header date comes from DateTime.Now.ToString, so its layout follows the
                    // current culture.
                    strAppo = " RECUPERO DEI DATI DA CONTABILITA'/PAGHE " + new string(' ', 61) +
                        "  DATA: " + DateTime.Now.ToString();
                    strMessaggio = " * = DATI RECUPERATI  X = RECUPERO DATI ESEGUITO  S = SIMULAZIONE";
                    strTxt = " T = TIPO DICHIARAZIONE " +
            "(O =ORDINARIA; C =CORRETTIVA NEI TERMINI; I =INTEGRATIVA; R =RETTIFICATIVA; A =INTEGRATIVA ART.2 C.8)";
                    // The dash rule is written above and below the column headings, giving the
                    // table a framed header.
                    strMessage = "+------+----------+----------+-+-+-----------------+-----------------+-+" +
                        "---------------------------------------------------------+";
                    strRow = "|  PF  | INI. ES. | FIN. ES. |T|S|CODICE FISCALE   |*                |X|MANCATO RECUPERO:" +
                        " QUADRI NON INSERITI/NON AGGIORNATI     |";
                    objStreamWriter.WriteLine(strAppo);
                    objStreamWriter.WriteLine(strMessaggio);
                    objStreamWriter.WriteLine(strTxt);
                    objStreamWriter.WriteLine(strMessage);
                    objStreamWriter.WriteLine(strRow);
                    objStreamWriter.WriteLine(strMessage);
                    break;
                // Only this case puts "X" in the recovered column and leaves the message column
                // blank; every error case leaves that column blank and fills the message.
                case 1:
                    //Dati estratti correttamente
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, "X", new string(' ', intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 2:
                    //Risulta un altro utente attivo
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        "----", strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Altro utente attivo".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 3:
                    //Codice fiscale errato
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        "----", strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Codice fiscale errato".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 4:
                    //Dichiarazione già presentata
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Dichiarazione chiusa".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 5:
                    //Dichiarazione PF presente sull'archivio Tracont ma non su quello di Redditi
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        "----", strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Dichiarazione inesistente in archivio Redditi PF".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                // Cases 8 to 11 have no comment; the message text is the only guide to what each
                // one reports.
                case 8:
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        "----", strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Nome file sequenziali con estensione".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 9:
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "E' necessario eseguire la conversione".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 10:
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        "----", strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Tipo dichiarazione non ammesso".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 11:
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Tipo dichiarazione incongruente".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 13:
                    //Quadro RF bloccato in Redditi PF e impossibile recuperare i dati
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Quadro RF bloccato".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 14:
                    //Quadro RG bloccato in Redditi PF e impossibile recuperare i dati
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Quadro RG bloccato".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 15:
                    //Quadro IRAP bloccato in Redditi PF e impossibile recuperare i dati
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Quadro IRAP bloccato".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 16:
                    //Quadro RE bloccato in Redditi PF e impossibile recuperare i dati
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Quadro RE bloccato".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 17:
                    //Dati già recuperati da Calcolo Imposte e non aggiornabili
                    strUEB = String.Format("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|",
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ", "Dati gia' recuperati da Calcolo Imposte".PadRight(intLunghezza));
                    objStreamWriter.WriteLine(strUEB);
                    break;
                case 22:
                    // Builds the message around the trimmed strValue, pads it to 57 and cuts it to
                    // 57 with Left, so a long field name cannot widen the row.
                    strValoreConArrotondamenti = 
                        (("Campo '" + strValue.Trim() +
                        "' negativo." + "'").PadRight(intLunghezza)).Left(intLunghezza);
                    // Left is applied again to a string that is already 57 long, so this second
                    // cut changes nothing.
                    strUEB = String.Format(("| {0} |{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|"),
                        strWDich, strDatIni, strDatFin, strWTipoDich, strSimulazione, strCodFis, strQuadro, " ",
                        (strValoreConArrotondamenti.Left(intLunghezza)));
                    objStreamWriter.WriteLine(strUEB);
                    break;
            }
        }
    }
}
