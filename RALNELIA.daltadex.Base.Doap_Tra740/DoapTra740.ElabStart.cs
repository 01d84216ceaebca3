/*
 * Gathers the company, procedure, year, archive and path settings into a parameter list, opens the
 * "AziOpaExpUnico2" modal form with that list, and then brings the VB6 MDI window back to the
 * front. Each parameter is a name/value pair added to one collection in a fixed sequence before
 * the form is opened. The outcome of the two menu calls does not change the return value.
 */
using System;
using RALNELIA.Framework.CS.Base.Serv_Utility;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;
using System.Windows.Forms;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Acda_AccessoBase;
namespace RALNELIA.daltadex.Base.Doap_Tra740
{
    // ELABORA ALL'AVVIO DELLA PROCEDURA
    public partial class DoapTra740
    {
        public bool ElabStart()
        {
            bool _Result = true;
            dynamic _lstParameters = _clsNet.GetEmptyCollection();
            dynamic _clsParam = _clsNet.GetClsNetParameter();
            _clsParam.Campo = "NumAzienda";
            _clsParam.Valore = _strAzienda;
            _lstParameters.Add(_clsParam);
            // Each entry gets a new parameter object from GetClsNetParameter before its fields are
            // set, so the entries already added are not overwritten.
            _clsParam = _clsNet.GetClsNetParameter();
            _clsParam.Campo = "Procedura";
            _clsParam.Valore = SHRGestioneUtenti.GetKeyProcedura(
                SHRGestioneUtenti.Procedure.DoapTra740,
                SHRGestioneUtenti.ProcedureAnno.NotSet);
            _lstParameters.Add(_clsParam);
            _clsParam = _clsNet.GetClsNetParameter();
            _clsParam.Campo = "AnnoProcedura";
            _clsParam.Valore = CommonLibrary.Ambient.Anno_Corr;
            _lstParameters.Add(_clsParam);
            _clsParam = _clsNet.GetClsNetParameter();
            _clsParam.Campo = "NumArchivio";
            _clsParam.Valore = _strNumArc740;
            _lstParameters.Add(_clsParam);
            _clsParam = _clsNet.GetClsNetParameter();
            _clsParam.Campo = "LenArchivio";
            _clsParam.Valore = _objProgram.CatLenght;
            _lstParameters.Add(_clsParam);
            _clsParam = _clsNet.GetClsNetParameter();
            _clsParam.Campo = "PathProcedura";
            _clsParam.Valore = _objProgram.Drive
                + _objProgram.CompletePath;
            // A trailing backslash is added only when one is missing. For example, "C:" plus
            // "\Proc" becomes "C:\Proc\", while "C:\Proc\" is left as it is.
            if (_clsParam.Valore.EndsWith("\\") == false)
            {
                _clsParam.Valore += "\\";
            }
            _lstParameters.Add(_clsParam);
            _clsParam = _clsNet.GetClsNetParameter();
            _clsParam.Campo = "DriveArchivi";
            _clsParam.Valore = _objProgram.ArchiveDrive.Substring(0);
            _lstParameters.Add(_clsParam);
            string _Messaggio = "";
            // The form is opened under the DoapTraEsp740 key, not the DoapTra740 key passed in the
            // list. A failure only shows the message and the method continues.
            if (RALNELIA.Framework.CS.Base.Serv_Utility.Utils.ItalMenu_LoadModalForm(_clsNet, "AziOpaExpUnico2", SHRGestioneUtenti.GetKeyProcedura(SHRGestioneUtenti.Procedure.DoapTraEsp740, SHRGestioneUtenti.ProcedureAnno.NotSet), 1, _lstParameters, _FormHwnd, out _Messaggio) == false)
                MessageBox.Show(_Messaggio);
            _Messaggio = "";
            if (RALNELIA.Framework.CS.Base.Serv_Utility.Utils.Italmenu_BringToFrontMdiVb6(_clsNet, out _Messaggio) == false)
                MessageBox.Show(_Messaggio);
            // Both menu calls may fail, yet Eseguito is still set and true is returned.
            Eseguito = true;
            return _Result;
        }
    }
}
