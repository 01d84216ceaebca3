// PLAIN STAND-IN for the suite's menu host (its clsNet object and the calls that ask it to open a form), part of the
// maker's framework: no form opens; it writes to the console the form and the parameters it was asked to open
// and answers as the host does when it has opened it.
using System;
using System.Collections;
using System.Collections.Generic;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    /// <summary>The menu host's object that the programs receive: it makes the parameter lists of a form.</summary>
    public class clsNet
    {
        public List<clsNetParameter> GetEmptyCollection()
        {
            return new List<clsNetParameter>();
        }

        public clsNetParameter GetClsNetParameter()
        {
            return new clsNetParameter();
        }
    }

    /// <summary>One parameter of a form: its name and its value.</summary>
    public class clsNetParameter
    {
        public string Campo { get; set; } = "";
        public object Valore { get; set; }
    }

    public static partial class Utils
    {
        /// <summary>
        /// Asks the menu host clsNet to open the form strForm of the procedure strProcedura (intModo: how the host
        /// opens it) modal over the window intHwnd, with the parameters lstParameters (clsNetParameter).
        /// False, with strMessaggio, when there is no host.
        /// </summary>
        public static bool ItalMenu_LoadModalForm(object objClsNet, string strForm, string strProcedura, int intModo, IEnumerable lstParameters, int intHwnd, out string strMessaggio)
        {
            strMessaggio = "";
            if (objClsNet == null)
            {
                strMessaggio = "Menu non disponibile: impossibile aprire " + strForm;
                return false;
            }
            Console.WriteLine("MENU: apertura form " + strForm + " procedura " + strProcedura + " modo " + intModo + " finestra " + intHwnd);
            foreach (object objParametro in lstParameters)
            {
                clsNetParameter objPar = (clsNetParameter)objParametro;
                Console.WriteLine("MENU:   " + objPar.Campo + " = " + Convert.ToString(objPar.Valore));
            }
            return true;
        }

        /// <summary>Asks the menu host clsNet to bring its main window to the front. False, with strMessaggio, when there is no host.</summary>
        public static bool Italmenu_BringToFrontMdiVb6(object objClsNet, out string strMessaggio)
        {
            strMessaggio = "";
            if (objClsNet == null)
            {
                strMessaggio = "Menu non disponibile";
                return false;
            }
            Console.WriteLine("MENU: finestra principale in primo piano");
            return true;
        }
    }
}
