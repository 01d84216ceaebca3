// Shared helper of the tests of the transfer and the export check: a fresh working folder laid out as the programs find it under Mono
// (drive C: is the folder C: of the working folder, MONO_IOMAP=all), the archive database emptied and loaded with
// start/archivio.sql, fixed-width records written from the dsTmpTraPF layouts, Run called as the start calls it,
// and every MessageBox closed (by a timer) and its text recorded.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Text;
using System.Windows.Forms;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Pres_Utenti;
using RALNELIA.daltadex.Base.Doap_Tra740;
using RALNELIA.Framework.CS.Base.Serv_Utility;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

namespace Tra740.Tests
{
    public class Ambiente
    {
        /// <summary>The project's folder (the one that holds BackEnd.slnx).</summary>
        public static readonly string Progetto = Risali(AppDomain.CurrentDomain.BaseDirectory);
        /// <summary>The folder of the 740 program: C:\PRG\2025\740-2025 (Windows form, as the program writes it).</summary>
        public const string Programma = @"C:\PRG\2025\740-2025";
        /// <summary>The command line of the start after the program's name: drives, folder of the files, archive, operator type, no print, no IMP link, PF, CTB.</summary>
        public static readonly string[] Lancio = { "C:", "C:", @"C:\DATI", "001", "1", "0", "0", "0", "0" };

        public readonly string Cartella = Path.Combine(Path.GetTempPath(), "tra740-test");
        /// <summary>The texts of the message boxes shown during the last Run (or ChiudiMessaggi).</summary>
        public readonly List<string> Messaggi = new List<string>();

        [DllImport("libc")]
        private static extern int symlink(string strDestinazione, string strLink);
        [DllImport("libc")]
        private static extern int unlink(string strLink);

        /// <summary>Lays out the working folder (installation files, folder of the files C:\DATI) and empties and fills the database.</summary>
        public Ambiente()
        {
            unlink(Path.Combine(Cartella, @"C:\DATI\"));
            if (Directory.Exists(Cartella))
                Directory.Delete(Cartella, true);
            string strInstall = Path.Combine(Progetto, "RALNELIA.daltadex.Base.Doap_Tra740", "install");
            Directory.CreateDirectory(Locale(Programma));
            Directory.CreateDirectory(Locale(@"C:\DATI"));
            Environment.CurrentDirectory = Cartella;
            symlink("C:/DATI", @"C:\DATI\");
            foreach (string strFile in new[] { "MESSAGGI.XML", "CODCAMPI.XML" })
                File.Copy(Path.Combine(strInstall, strFile), Locale(Programma + "\\" + strFile));
            string strPorta = Environment.GetEnvironmentVariable("TRA740_DB_PORT") ?? "3306";
            File.WriteAllLines(Locale(@"C:\PRG\DBCONFIG.INI"), File.ReadAllLines(Path.Combine(strInstall, "DBCONFIG.INI"))
                .Select(r => r.StartsWith("Port=") ? "Port=" + strPorta : r));
            Configuration.InitializeDbConfig(Locale(@"C:\PRG"));
            foreach (DataRow dr in Sql("SELECT TABLE_SCHEMA, TABLE_NAME FROM information_schema.TABLES WHERE TABLE_SCHEMA IN ('BNSTUDIO-2025', 'TELROTRO-2025')").Rows)
                Esegui("DELETE FROM `" + dr[0] + "`.`" + dr[1] + "`");
            Esegui(File.ReadAllText(Path.Combine(Progetto, "start", "archivio.sql")));
            SHRGestioneUtenti.RootSetup = "";
        }

        /// <summary>A path of the program (C:\...) as a file of the working folder.</summary>
        public string Locale(string strPercorso)
        {
            return Path.Combine(Cartella, strPercorso.Replace('\\', '/'));
        }

        /// <summary>Writes the file strNome (740-ANA, ...) in the folder of the files: the records, each ended by CR LF.</summary>
        public void Scrivi(string strNome, params string[] aRecord)
        {
            File.WriteAllText(Locale(@"C:\DATI\" + strNome), string.Concat(aRecord.Select(r => r + "\r\n")), Encoding.GetEncoding(1252));
        }

        /// <summary>
        /// One record of the layout dt: each property of objValori fills the column named prefix + "_" + property
        /// (text left-aligned, numbers with leading zeros, dates GGMMAAAA, True as "X"); the rest is blank.
        /// </summary>
        public static string Record(DataTable dt, object objValori)
        {
            StringBuilder sb = new StringBuilder();
            foreach (DataColumn dc in dt.Columns)
            {
                int intLen = Convert.ToInt32(dc.ExtendedProperties["ExtLenCampoOrg"] ?? 0);
                PropertyInfo pi = objValori.GetType().GetProperty(dc.ColumnName.Substring(dc.ColumnName.IndexOf('_') + 1));
                object objValore = pi == null ? null : pi.GetValue(objValori, null);
                string strCampo = objValore is DateTime ? ((DateTime)objValore).ToString("ddMMyyyy", CultureInfo.InvariantCulture)
                    : objValore is bool ? ((bool)objValore ? "X" : "")
                    : objValore is string || objValore == null ? (string)objValore ?? ""
                    : Convert.ToString(objValore, CultureInfo.InvariantCulture).PadLeft(intLen, '0');
                sb.Append(strCampo.PadRight(intLen).Substring(0, intLen));
            }
            return sb.ToString();
        }

        /// <summary>Runs the transfer as the start does (program name first); closes the message boxes and records their texts.</summary>
        public bool Run(params string[] aArgomenti)
        {
            return ChiudiMessaggi(() => new DoapTra740().Run(new[] { "Tra740.exe" }.Concat(aArgomenti).ToArray()));
        }

        /// <summary>Calls f; every message box it shows is closed and its text recorded in Messaggi.</summary>
        public T ChiudiMessaggi<T>(Func<T> f)
        {
            Messaggi.Clear();
            using (Timer objTimer = new Timer { Interval = 200 })
            {
                objTimer.Tick += (s, e) =>
                {
                    foreach (Form frm in Application.OpenForms.Cast<Form>().ToList())
                    {
                        FieldInfo fi = frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
                        Messaggi.Add(fi == null ? frm.Text : (string)fi.GetValue(frm));
                        frm.Close();
                    }
                };
                objTimer.Start();
                return f();
            }
        }

        /// <summary>The log of the last transfer (IMPOR.TXT of the archives' LOG folder).</summary>
        public string Log()
        {
            return File.ReadAllText(Locale(Programma + @"\ARCHIVI\LOG\IMPOR.TXT"), Encoding.Default);
        }

        /// <summary>The rows of the query strSql (names written in full: `database`.`table`).</summary>
        public static DataTable Sql(string strSql)
        {
            return new ComandiDB().EseguiAggregazione("", strSql).Tables[0];
        }

        public static void Esegui(string strSql)
        {
            new ComandiDB().EseguiCommand("", strSql);
        }

        /// <summary>The rows of the archive table strTabella (740_001, ...) of archive 001, wherever its database is.</summary>
        public static DataTable Righe(string strTabella, string strWhere = "1 = 1")
        {
            string strDb = (string)Sql("SELECT TABLE_SCHEMA FROM information_schema.TABLES WHERE TABLE_NAME = '" + strTabella
                + "' AND TABLE_SCHEMA IN ('BNSTUDIO-2025', 'TELROTRO-2025')").Rows[0][0];
            return Sql("SELECT * FROM `" + strDb + "`.`" + strTabella + "` WHERE Sys_NumArc = '001' AND " + strWhere);
        }

        private static string Risali(string strCartella)
        {
            while (!File.Exists(Path.Combine(strCartella, "BackEnd.slnx")))
                strCartella = Path.GetDirectoryName(strCartella.TrimEnd('/', '\\'));
            return strCartella;
        }
    }
}
