// PLAIN STAND-IN for the suite's printer (RALNELIA.Framework.CS.Base.Serv_Utility.Utils.PrintFile), part of the
// maker's framework: it does not print; it writes the file's text to the console, between two lines naming it.
using System;
using System.IO;
using System.Text;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public static partial class Utils
    {
        /// <summary>
        /// "Prints" the text file strFile (written in the system's code page, as the program writes its logs) to the
        /// console. bolDiretta: straight to the printer, without preview, and strDrive: the program drive, where the
        /// real printer service keeps its settings; the stand-in only names them.
        /// </summary>
        public static void PrintFile(string strFile, bool bolDiretta, string strDrive)
        {
            Console.WriteLine("---- STAMPA " + strFile + (bolDiretta ? " (diretta" : " (anteprima") + ", unita' programma " + strDrive + ") ----");
            Console.Write(File.ReadAllText(PercorsoLocale(strFile), Encoding.Default));
            Console.WriteLine("---- FINE STAMPA " + strFile + " ----");
        }
    }
}
