/*
 * Holds the state for moving one 740 declaration, and its row of filled-in sections (740_088),
 * toward an accounting company. The constructor stores the caller's datasets, settings and host
 * object, picks the current records, and loads the program descriptor. ControlliPreventivi then
 * uses those records to decide whether the work may start. It must be called after construction,
 * because until then the records are null.
 */
using System;
namespace RALNELIA.daltadex.Base.Doap_Tra740 {
	public partial class DoapTra740 {
		RALNELIA.Framework.CS.Base.Serv_Utility.TrasferimentiEventHandler _objTrasferimentiEventHandler;
		
		private dynamic _objProgram;
		private string _strNumArc740 = "";
		private string _strCurrDich740 = "";
		private bool _bolUtenteAutorizzato = false;

        Bridator.Framework.Base.Serv_DefBase.DbConfig _objDbConfig;

        /// <summary>
		/// Dataset per l'acquisizione delle dichiarazioni tramite il file esterno
		/// </summary>
		public  Bridator.daltadex.Base.Serv_Persistenza.dsAnagrafica740 dsAnagrafica740 = null;
		
		/// <summary>
		/// Dataset per l'acquisizione delle dichiarazioni tramite il file di Tabella
		/// </summary>
        Bridator.Framework.Base.Serv_DefBase.DataSetBase _objDsTabTrak;

        RALNELIA.daltadex.Base.Serv_PerSysTracont.dsTmpTraPF _dsTmpTraPF;
		
		/// <summary>
		/// Dataset per l'acquisizione dei codici campo dei quadri compilati, per evitare 
		/// di chiamare il SetInfo7xx per ogni quadro
		/// </summary>
		private System.Data.DataSet _dsCodCampiPrincipale = null;
		
		/// <summary>
		/// per la visualizzazione delle dichiarazioni cancellate dal file
		/// </summary>
		private Bridator.Framework.Base.Serv_DefBase.DataSetBase _dsElencoDich;
		
		private System.IO.StreamWriter _swFileLogJaltevia = null;
        private Bridator.daltadex.Base.Serv_Persistenza.ds740_070._740_070Row _tabRow070;
		
		Bridator.daltadex.Base.Serv_Persistenza.dsAnagrafica740._740_001Row _drAnagragrafica740 = null;
		Bridator.daltadex.Base.Serv_Persistenza.dsAnagrafica740._740_088Row _drQuadriCompilati740 = null;
	
		/// <summary>
		/// Variabile di Contesto
		/// </summary>
		short _shrFormCount = 0;
		
		/// <summary>
		/// Evento di OnProcessStop per indicare che la procedura ha finito.
		/// </summary>
		public bool Eseguito=false;
		
		Bridator.Framework.Base.Serv_DefBase.DataSetBase _dsResult_ExtCercaCTB = null;
		Bridator.Framework.Base.Serv_DefBase.DataSetBase _dsResult_ControlloAziendaCTB = null;
		
		static RALNELIA.Framework.CS.Base.Serv_Utility.Profile _objProfile;
		
		RALNELIA.Framework.CS.Base.Serv_Utility.Configuration _objConf = null;
		dynamic _clsNet=null;
		int _FormHwnd=0;
	
		string _strCurrCodFis = "";
		
		private Provenienza _eProvenienza;
		
		bool _bolFlagConversione = false;
		bool _bolFlagConvDaFileTelem = false;
		
		/// <summary>
		/// Indica se si proviene da FileTelem
		/// </summary>
		bool _bolFlagDaFileTelem = false;
		/// <summary>
		/// Contiene il valore del campo flagquadrochiuso di rec740_01
		/// </summary>
		int _intFlagQuadroChiuso = 0;
		System.Collections.Generic.List<string> _lstDichDelete = new System.Collections.Generic.List<string>();
		string _strDrvPrg740="";
		string _strDrvArc740="";
		string _strDCon="";
		string _strPCon="";
		string _strIniEs="";
		string _strFinEs="";
		string _strSimulazione="";
		string _strAzienda="";
		
		short _shrTipoDichiarazione = 0;
		short _shrmTipoDich = 0;
		short _shrmTipoDich_Irap = 0;
		System.IO.StreamWriter _swFileLog=null;
		DSContainer _objDsContanier = new DSContainer();

        Bridator.Framework.Base.Serv_DefBase.DataSetBase _dsT130Regioni = null;
        Bridator.Framework.Base.Serv_DefBase.DataSetBase _dsT181Province = null;

		public DoapTra740()
		{
			
		}
		
		/// <summary>
		/// The arguments are stored as given. Only dsAnagrafica740 is read here, when choosing the
		/// current rows. The rest are left for later calls.
		/// </summary>
		public DoapTra740(Bridator.daltadex.Base.Serv_Persistenza.dsAnagrafica740 objdsAnagrafica740, string strNumArc, System.Data.DataSet dsCodCampiPrincipale, bool bolUtenteAutorizzato,
			short shrFormCount, Bridator.Framework.Base.Serv_DefBase.DbConfig objDbConfig,RALNELIA.Framework.CS.Base.Serv_Utility.Configuration objConf,object clsNET,int FormHwnd)

		{
			_strNumArc740=strNumArc;
			dsAnagrafica740 = objdsAnagrafica740;
			// Passing empty key and archive makes the helper take the first 740_001 row and the
			// first 740_088 row. If 740_001 has no rows, both stay null and ControlliPreventivi
			// returns false.
			_SetCurrRecordsAna(dsAnagrafica740,"","");
			_dsCodCampiPrincipale=dsCodCampiPrincipale;
			
			_bolUtenteAutorizzato=bolUtenteAutorizzato;
			_shrFormCount= shrFormCount;
			_objDbConfig = objDbConfig;
			_objConf=objConf;
			_clsNet=clsNET;
			_FormHwnd=FormHwnd;
			
			Eseguito=false;
			// Loads the descriptor for procedure Prg740 in the DichRedd year group. It is held as
			// dynamic, so its members are resolved only at run time.
			_objProgram = Bridator.Framework.Base.Pres_Utenti.SHRGestioneUtenti.GetProg(Bridator.Framework.Base.Pres_Utenti.SHRGestioneUtenti.Procedure.Prg740,Bridator.Framework.Base.Pres_Utenti.SHRGestioneUtenti.ProcedureAnno.DichRedd,"");
			
		}
		
		/// <summary>
		/// A lookup by key happens only when both strKeyDic and strNumArc are non-empty. The 088
		/// row is then found by the key, the fixed section code "088" and the archive. Otherwise
		/// the first rows are used. If 740_088 is empty but 740_001 is not, _drQuadriCompilati740
		/// keeps its earlier value.
		/// </summary>
		private void _SetCurrRecordsAna(Bridator.daltadex.Base.Serv_Persistenza.dsAnagrafica740 objDsAnagrafica740, string strKeyDic="", string strNumArc="")
		
		{
            if (strKeyDic != "" && strNumArc != "")
            {
                _drAnagragrafica740 = objDsAnagrafica740._740_001.FindByKey(strKeyDic, strNumArc);
                _drQuadriCompilati740 = objDsAnagrafica740._740_088.FindByKey(strKeyDic, "088", strNumArc);
            }
             else if (((System.Data.DataTable)objDsAnagrafica740._740_001).Rows.Count > 0)
             {
				_drAnagragrafica740 = objDsAnagrafica740._740_001[0];
				if(((System.Data.DataTable)objDsAnagrafica740._740_088).Rows.Count >0) _drQuadriCompilati740 = objDsAnagrafica740._740_088[0];
			}
		}	
		
		/// <summary>
		/// Returns true only when several conditions all hold. Both current rows must exist, and
		/// neither ImmSeqEse nor Simulazione may be "X". The accounting search must return a
		/// non-blank company, the user must be authorised, and PronSta must not be "X". Any failed
		/// check returns false.
		/// </summary>
		public bool ControlliPreventivi() {
			bool bolRes = false;
			if (_drAnagragrafica740 == null || _drQuadriCompilati740 == null) return false;
			
			if(_drAnagragrafica740.ImmSeqEse == "X") return false;
			if(_drAnagragrafica740.Simulazione == "X") return false;
			
			
			// This side effect matters: _strAzienda keeps the search result even when the method
			// goes on to return false.
			_strAzienda = _ExtCercaDichCTB();
			// A company made only of spaces counts as blank, so bolRes stays false.
			if(!string.IsNullOrEmpty(_strAzienda.Trim())){
                if (_bolUtenteAutorizzato) {
                    if (_drQuadriCompilati740.PronSta != "X") bolRes = true;
			}
			}
			
			return bolRes;
		}
	}
}
