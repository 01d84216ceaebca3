// The export check and launch as the 740 program calls it: DoapTra740 built with the declaration,
// ControlliPreventivi against the accounting program's tables (made here with the tests' own rows) and ElabStart
// asking the menu host stand-in to open AziOpaExpUnico2. The working folder and settings come from Ambiente.
using System;
using System.IO;
using Bridator.daltadex.Base.Serv_Persistenza;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using MySqlConnector;
using RALNELIA.daltadex.Base.Doap_Tra740;
using RALNELIA.Framework.CS.Base.Serv_Utility;
using Xunit;

namespace Tra740.Tests
{
    /// <summary>
    /// Checks the export step that the 740 program starts for a taxpayer with accounting. Each test
    /// builds a fresh working folder and database, creates the accounting databases and tables, and
    /// loads one taxpayer with its companies and financial year. It then builds DoapTra740 on an
    /// in-memory declaration. ControlliPreventivi must pass only in the base case; ElabStart then
    /// asks the menu host to open the export form, and the request and its parameters are read back
    /// from the console. Every failing case changes one input named by strCaso.
    /// </summary>
    public class EsportazioneTests
    {
        const string strCodFis = "TSTEXP80A01H501X";
        /// <summary>
        /// The taxpayer's registry id and the first company code share 901; with two companies the
        /// second is 902.
        /// </summary>
        const int intNumIdAna = 901, intAzienda = 901;
        static readonly string strAnno = SHRGestioneUtenti.ANNO_CORR;

        // The suite as the 740 program finds it (the accounting program's folder C:\PRG\year\CONTAB-year, the signed-in
        // user), the accounting rows of the taxpayer (intAziende companies, model intModello) and its declaration;
        // strCaso names the one thing a case changes.
        static DoapTra740 Prepara(Ambiente a, string strCaso, int intAziende = 1, int intModello = 4)
        {
            // Only the ContabAssente case leaves the accounting folder out.
            if (strCaso != "ContabAssente")
                Directory.CreateDirectory(a.Locale(@"C:\PRG\" + strAnno + @"\CONTAB-" + strAnno));
            // These calls set static state of SHRGestioneUtenti that stays for later tests;
            // parallel test runs are off for the assembly.
            SHRGestioneUtenti.DrivePrg = "C:";
            SHRGestioneUtenti.GetPathRootSetup("C:");
            SHRGestioneUtenti.Accesso_NumUtente("C:", 1, SHRGestioneUtenti.Procedure.Prg740, SHRGestioneUtenti.ProcedureAnno.DichRedd);

            // Backticks are needed because the database name holds a hyphen: `ITCONTABARC-901`.
            string strArc = "`ITCONTABARC-" + intAzienda + "`";
            foreach (string strDb in new[] { "ITANAGRAARC", "ITCONTABTAB", strArc })
                Esegui("CREATE DATABASE IF NOT EXISTS " + strDb);
            Esegui("CREATE TABLE IF NOT EXISTS ITANAGRAARC.A001DatiAnagrafica (PK_NumIdAna INT PRIMARY KEY, A001_CodFis VARCHAR(16), A001_SubIns VARCHAR(1))");
            Esegui("CREATE TABLE IF NOT EXISTS ITCONTABTAB.T001Aziende (PK_CodiceAzienda INT PRIMARY KEY, T001_NumIdAna INT)");
            Esegui("CREATE TABLE IF NOT EXISTS " + strArc + ".A050Esercizi (Pk_IdArc INT, A050_DataFine DATE, A050_ExpAutoSC BOOLEAN, "
                + "A050_Modello SMALLINT, A050_ExpExecuteCIData DATETIME NULL, A050_ExpAutoSCData DATETIME NULL)");
            Esegui("DELETE FROM ITANAGRAARC.A001DatiAnagrafica WHERE PK_NumIdAna = @p0 OR A001_CodFis = @p1", intNumIdAna, strCodFis);
            Esegui("INSERT INTO ITANAGRAARC.A001DatiAnagrafica VALUES (@p0, @p1, ' ')", intNumIdAna, strCodFis);
            // Deletes codes 901 and 902 whatever intAziende is, so rows of an earlier two-company
            // run never stay behind.
            Esegui("DELETE FROM ITCONTABTAB.T001Aziende WHERE T001_NumIdAna = @p0 OR PK_CodiceAzienda IN (@p1, @p2)", intNumIdAna, intAzienda, intAzienda + 1);
            for (int i = 0; i < intAziende; i++)
                Esegui("INSERT INTO ITCONTABTAB.T001Aziende VALUES (@p0, @p1)", intAzienda + i, intNumIdAna);
            Esegui("DELETE FROM " + strArc + ".A050Esercizi");
            // Parameters go by name, not by place: Pk_IdArc is 901 and A050_DataFine is 31
            // December of the previous year. A050_ExpAutoSC is @p4 (true, or NULL for
            // ExpAutoNullo), A050_Modello is intModello, A050_ExpExecuteCIData is NULL and
            // A050_ExpAutoSCData is now.
            Esegui("INSERT INTO " + strArc + ".A050Esercizi VALUES (@p0, @p1, @p4, @p2, NULL, @p3)",
                intAzienda, new DateTime(int.Parse(CommonLibrary.Ambient.Anno_Prec), 12, 31), intModello, DateTime.Now, strCaso == "ExpAutoNullo" ? (object)DBNull.Value : true);

            dsAnagrafica740 ds = new dsAnagrafica740();
            dsAnagrafica740._740_001Row dr001 = ds._740_001.New_740_001Row();
            dr001.KeyDic = "0901";
            dr001.Sys_NumArc = "001";
            dr001.KeyCodFis = strCodFis;
            dr001.ImmSeqEse = strCaso == "ImmSeqEse" ? "X" : "";
            dr001.Simulazione = strCaso == "Simulazione" ? "X" : "";
            ds._740_001.Add_740_001Row(dr001);
            dsAnagrafica740._740_088Row dr088 = ds._740_088.New_740_088Row();
            dr088.ChiavePadre = dr001.KeyDic;
            dr088.ChiaveCustom = "088";
            dr088.Sys_NumArc = "001";
            dr088.Sys_NumDic = 901;
            dr088.PronSta = strCaso == "PronSta" ? "X" : "";
            // 31122099 is the DataContabSuccessiva value; every other case gets 01012025.
            dr088.Var_DataContab = strCaso == "DataContabSuccessiva" ? "31122099" : "01012025";
            dr088.Var_OraContab = "120000";
            ds._740_088.Add_740_088Row(dr088);
            // The fourth argument is false only for the NonAutorizzato case; the declaration
            // DataSet is the one built above, with rows 740_001 and 740_088 keyed 0901.
            return new DoapTra740(ds, "001", new System.Data.DataSet(), strCaso != "NonAutorizzato", 0, DbConfig.Current, new Configuration(), new clsNet(), 0);
        }

        static void Esegui(string strSql, params object[] aValori)
        {
            DbConfig c = DbConfig.Current;
            using (MySqlConnection con = new MySqlConnection(new MySqlConnectionStringBuilder { Server = c.Server, Port = (uint)c.Port, UserID = c.User, Password = c.Password }.ConnectionString))
            using (MySqlCommand cmd = new MySqlCommand(strSql, con))
            {
                con.Open();
                for (int i = 0; i < aValori.Length; i++)
                    cmd.Parameters.AddWithValue("@p" + i, aValori[i]);
                cmd.ExecuteNonQuery();
            }
        }

        [Fact]
        public void Esportazione_UnaAziendaModello4_ControlliVeriElabStartApreLaForm()
        {
            Ambiente a = new Ambiente();
            DoapTra740 objTra740 = Prepara(a, "");
            Assert.True(objTra740.ControlliPreventivi());
            Assert.False(objTra740.Eseguito);

            StringWriter sw = new StringWriter();
            TextWriter twConsole = Console.Out;
            // ElabStart's host writes its requests to the console; the output is captured, and the
            // console is restored in finally even when an assertion fails.
            Console.SetOut(sw);
            try { Assert.True(a.ChiudiMessaggi(() => objTra740.ElabStart())); }
            finally { Console.SetOut(twConsole); }

            Assert.True(objTra740.Eseguito);
            Assert.Empty(a.Messaggi);
            string strHost = sw.ToString();
            Assert.Contains("MENU: apertura form AziOpaExpUnico2 procedura DOAPTRAESP740 modo 1", strHost);
            // Each parameter sits on its own line after "MENU:   ", so the check includes the line
            // end; PathProcedura ends with a backslash.
            foreach (string strParametro in new[] { "NumAzienda = " + intAzienda, "Procedura = DOAPTRA740", "AnnoProcedura = " + CommonLibrary.Ambient.Anno_Corr,
                "NumArchivio = 001", "LenArchivio = 3", "PathProcedura = " + Ambiente.Programma + @"\", "DriveArchivi = C:" })
                Assert.Contains("MENU:   " + strParametro + Environment.NewLine, strHost);
            Assert.Contains("MENU: finestra principale in primo piano", strHost);
        }

        [Theory]
        [InlineData("ImmSeqEse", 1, 4)]
        [InlineData("Simulazione", 1, 4)]
        [InlineData("PronSta", 1, 4)]
        [InlineData("NonAutorizzato", 1, 4)]
        [InlineData("NessunaAzienda", 0, 4)]
        [InlineData("DueAziende", 2, 4)]
        [InlineData("Modello3", 1, 3)]
        [InlineData("ContabAssente", 1, 4)]
        [InlineData("DataContabSuccessiva", 1, 4)]
        [InlineData("ExpAutoNullo", 1, 4)]
        public void Esportazione_ControlliPreventiviFalso(string strCaso, int intAziende, int intModello)
        {
            // Each case must stop the export before anything runs: ControlliPreventivi returns
            // false and Eseguito stays false.
            DoapTra740 objTra740 = Prepara(new Ambiente(), strCaso, intAziende, intModello);
            Assert.False(objTra740.ControlliPreventivi());
            Assert.False(objTra740.Eseguito);
        }
    }
}
