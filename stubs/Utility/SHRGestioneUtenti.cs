// PLAIN STAND-IN for the suite's sign-in, user and record-lock service (Bridator.Framework.Base.Pres_Utenti.SHRGestioneUtenti),
// part of the maker's framework. The real service reads the suite's own settings; this one takes the drives and the
// root folder from the calls the program makes at start (or from the settings below, which a test can set), finds the
// installed programs by their folders, signs in the users of the list Utenti and keeps the record locks of this process.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using RALNELIA.Framework.CS.Base.Serv_Utility;

namespace Bridator.Framework.Base.Pres_Utenti
{
    public static class SHRGestioneUtenti
    {
        public enum Procedure { PROG, Prg740, Dichiarazione, Dichiarazioni, BorsaTitoli, DoapTra740, DoapTraEsp740, ContabGen }

        public enum ProcedureAnno { NotSet, CORR, Corrente, DichRedd, LPF, Anno740 }

        public class Utente
        {
            public int Number { get; set; }
            public string Alias { get; set; } = "";
        }

        /// <summary>Where a procedure is installed: its folder under the root folder and the year ({0}: the year), its program file.</summary>
        public class Installazione
        {
            public string Cartella { get; set; } = "740-{0}";
            public string FileName { get; set; } = "";
            /// <summary>True for a program of an outside operator (SAV).</summary>
            public bool External { get; set; }
        }

        /// <summary>What GetProg answers about a program.</summary>
        public class Programma
        {
            public string Drive { get; set; } = "";
            public string ArchiveDrive { get; set; } = "";
            /// <summary>The program's folder without drive: \root\year\folder.</summary>
            public string CompletePath { get; set; } = "";
            /// <summary>Length of an archive number.</summary>
            public int CatLenght { get; set; }
            public string FileName { get; set; } = "";
            public bool External { get; set; }
            /// <summary>True when the program's folder exists (the program is installed).</summary>
            public bool Show { get; set; }
            /// <summary>True when the programs sit right under the drive (no root folder).</summary>
            public bool PathRoot { get; set; }
        }

        #region settings
        /// <summary>Drive of the programs ("C:"); when blank, the archive drive.</summary>
        public static string DrivePrg { get; set; } = "";
        /// <summary>Drive of the archives; set by GetPathRootSetup and the sign-in calls.</summary>
        public static string DriveArc { get; set; } = "";
        /// <summary>Root folder of the suite on the drives; when blank, GetPathRootSetup looks for it.</summary>
        public static string RootSetup { get; set; } = "";
        /// <summary>The procedures installed elsewhere than the 740 program's folder.</summary>
        public static Dictionary<Procedure, Installazione> Installazioni { get; } = new Dictionary<Procedure, Installazione>
        {
            { Procedure.ContabGen, new Installazione { Cartella = "CONTAB-{0}" } }
        };
        /// <summary>The users of the suite; at first the operator of this machine as user 1.</summary>
        public static List<Utente> Utenti { get; } = new List<Utente>
        {
            new Utente { Number = 1, Alias = Environment.UserName.ToUpperInvariant().Left(10) }
        };
        #endregion

        public static string ANNO_CORR { get; set; } = CommonLibrary.Ambient.Anno_Corr;
        public static string ANNO_PREC { get; set; } = CommonLibrary.Ambient.Anno_Prec;

        /// <summary>The signed-in user (Number 0: nobody).</summary>
        public static Utente User { get; private set; } = new Utente();

        /// <summary>The users service, as the programs hand it over (Configuration.PrepareUtenti).</summary>
        public static object UtentiInterface
        {
            get { return Utenti; }
        }

        // "tipo|archivio|chiave" -> number of the user who holds the lock
        private static readonly Dictionary<string, int> _dicBlocchi = new Dictionary<string, int>();

        /// <summary>The root folder of the suite on strDrive: RootSetup, or else the first folder of the drive that holds \year\740-year.</summary>
        public static string GetPathRootSetup(string strDrive)
        {
            if (DriveArc == "")
                DriveArc = strDrive;
            if (RootSetup == "")
            {
                string strRadice = Utils.PercorsoLocale(strDrive + "\\");
                if (Directory.Exists(strRadice))
                    RootSetup = Directory.GetDirectories(strRadice).OrderBy(d => d, StringComparer.OrdinalIgnoreCase)
                        .Where(d => Directory.Exists(Path.Combine(d, ANNO_CORR, "740-" + ANNO_CORR)))
                        .Select(Path.GetFileName).FirstOrDefault() ?? "";
            }
            return RootSetup;
        }

        /// <summary>The program of enProcedura (strArchivio: kept for the callers, the stand-in does not use it).</summary>
        public static Programma GetProg(Procedure enProcedura, ProcedureAnno enAnno = ProcedureAnno.NotSet, string strArchivio = "")
        {
            Installazione objInst;
            if (!Installazioni.TryGetValue(enProcedura, out objInst))
                objInst = new Installazione();
            Programma objProg = new Programma
            {
                Drive = DrivePrg != "" ? DrivePrg : DriveArc,
                ArchiveDrive = DriveArc,
                CompletePath = (RootSetup == "" ? "" : "\\" + RootSetup) + "\\" + ANNO_CORR + "\\" + string.Format(objInst.Cartella, ANNO_CORR),
                CatLenght = 3,
                FileName = objInst.FileName,
                External = objInst.External,
                PathRoot = RootSetup == ""
            };
            objProg.Show = Directory.Exists(Utils.PercorsoLocale(objProg.Drive + objProg.CompletePath));
            return objProg;
        }

        /// <summary>The key the menu knows a procedure by: its name, and the year unless enAnno is NotSet.</summary>
        public static string GetKeyProcedura(Procedure enProcedura, ProcedureAnno enAnno)
        {
            return enProcedura.ToString().ToUpperInvariant() + (enAnno == ProcedureAnno.NotSet ? "" : "-" + ANNO_CORR);
        }

        /// <summary>Signs in, on the archive drive strDrive, the user number shrNumUtente of the list Utenti; false when there is none.</summary>
        public static bool Accesso_NumUtente(string strDrive, short shrNumUtente, Procedure enProcedura, ProcedureAnno enAnno)
        {
            DriveArc = strDrive;
            Utente objUtente = Utenti.FirstOrDefault(u => u.Number == shrNumUtente);
            if (objUtente == null)
                return false;
            User = objUtente;
            return true;
        }

        /// <summary>Signs in, on the archive drive strDrive of the suite in strRoot, a temporary user numbered after the users of the list.</summary>
        public static bool Accesso_UtenteTemp(string strDrive, string strRoot, Procedure enProcedura, ProcedureAnno enAnno)
        {
            DriveArc = strDrive;
            if (RootSetup == "")
                RootSetup = strRoot;
            int intNumero = Utenti.Count == 0 ? 1 : Utenti.Max(u => u.Number) + 1;
            User = new Utente { Number = intNumero, Alias = "TEMP" + intNumero };
            return true;
        }

        /// <summary>True when the signed-in user may use the program.</summary>
        public static bool ProgUtenteAbilitato(Procedure enProcedura)
        {
            return User.Number != 0;
        }

        /// <summary>
        /// Locks the record strChiave of the archive strNumArc (strTipo: "ARC") for the signed-in user; false when
        /// another user holds it (with bolMessaggio the refusal is written to the console). One lock per record,
        /// whatever the level shrLivello and the mode bolScrittura.
        /// </summary>
        public static bool LockRecord(string strChiave, short shrLivello, bool bolScrittura, string strTipo, bool bolMessaggio, string strNumArc, Procedure enProcedura, ProcedureAnno enAnno)
        {
            string strBlocco = strTipo + "|" + strNumArc + "|" + strChiave;
            int intUtente;
            lock (_dicBlocchi)
            {
                if (_dicBlocchi.TryGetValue(strBlocco, out intUtente) && intUtente != User.Number)
                {
                    if (bolMessaggio)
                        Console.WriteLine("Record " + strChiave + " dell'archivio " + strNumArc + " in uso dall'utente " + intUtente);
                    return false;
                }
                _dicBlocchi[strBlocco] = User.Number;
                return true;
            }
        }

        /// <summary>Releases the lock of the signed-in user on the record strChiave of the archive strNumArc; false when it held none.</summary>
        public static bool UnLockRecord(string strChiave, short shrLivello, bool bolScrittura, string strTipo, string strNumArc, Procedure enProcedura, ProcedureAnno enAnno)
        {
            string strBlocco = strTipo + "|" + strNumArc + "|" + strChiave;
            int intUtente;
            lock (_dicBlocchi)
            {
                if (!_dicBlocchi.TryGetValue(strBlocco, out intUtente) || intUtente != User.Number)
                    return false;
                return _dicBlocchi.Remove(strBlocco);
            }
        }
    }
}
