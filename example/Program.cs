// Example: the 740 program's part in the export of a declaration to accounting. It reads the settings
// (DBCONFIG.INI), makes the accounting program's folder and tables with its own rows, reads one declaration of
// archive 001 (writing it first when missing), builds DoapTra740 with the menu host stand-in (clsNet), calls
// ControlliPreventivi and, when it answers true, ElabStart.
// Arguments: [working folder (drive of programs and archives; default <temp>/export740)] [folder of DBCONFIG.INI (default: this program's folder)]
using System;
using System.Data;
using System.IO;
using Bridator.daltadex.Base.Serv_Persistenza;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using MySqlConnector;
using RALNELIA.daltadex.Base.Doap_Tra740;
using RALNELIA.Framework.CS.Base.Serv_Utility;

static class Program
{
    const string strNumArc = "001";
    const string strCodFis = "RSSMRA80A01H501U";
    const int intNumIdAna = 1;
    const int intAzienda = 1;

    [STAThread]
    static int Main(string[] args)
    {
        string strDrive = args.Length > 0 ? args[0] : Path.Combine(Path.GetTempPath(), "export740");
        string strDirIni = args.Length > 1 ? args[1] : AppDomain.CurrentDomain.BaseDirectory;
        DbConfig objDbConfig = Configuration.InitializeDbConfig(strDirIni);

        // the folders of the 740 program and of the accounting program (ContabGen) under the suite's root; the user signs in
        string strAnno = SHRGestioneUtenti.ANNO_CORR;
        Directory.CreateDirectory(Path.Combine(strDrive, "RADICE", strAnno, "740-" + strAnno));
        Directory.CreateDirectory(Path.Combine(strDrive, "RADICE", strAnno, "CONTAB-" + strAnno));
        SHRGestioneUtenti.GetPathRootSetup(strDrive);
        SHRGestioneUtenti.Accesso_NumUtente(strDrive, 1, SHRGestioneUtenti.Procedure.Prg740, SHRGestioneUtenti.ProcedureAnno.DichRedd);

        CreaContabilita(objDbConfig);

        dsAnagrafica740 ds = LeggiDichiarazione();
        if (ds._740_001.Rows.Count == 0)
        {
            ScriviDichiarazione();
            ds = LeggiDichiarazione();
        }
        Console.WriteLine("Dichiarazione " + ds._740_001[0].KeyDic + " dell'archivio " + strNumArc + ": " + ds._740_001[0].KeyRagSoc + " " + ds._740_001[0].KeyCodFis);

        DataSet dsCodCampi = Utils.ReaddsCodCampi(Path.Combine(strDirIni, "CODCAMPI.XML"), new[] { "Tabella", "NomeCampo" });
        Configuration objConf = new Configuration();
        objConf.LoadMsgFromXml(Path.Combine(strDirIni, "MESSAGGI.XML"));
        bool bolAutorizzato = SHRGestioneUtenti.ProgUtenteAbilitato(SHRGestioneUtenti.Procedure.DoapTraEsp740);
        DoapTra740 objTra740 = new DoapTra740(ds, strNumArc, dsCodCampi, bolAutorizzato, 0, objDbConfig, objConf, new clsNet(), 0);

        bool bolOk = objTra740.ControlliPreventivi();
        Console.WriteLine("ControlliPreventivi: " + bolOk);
        if (bolOk)
        {
            objTra740.ElabStart();
            Console.WriteLine("ElabStart eseguito: " + objTra740.Eseguito);
        }
        return bolOk ? 0 : 1;
    }

    // The accounting program's tables: the taxpayer (A001DatiAnagrafica), its one company (T001Aziende) and the
    // company's fiscal year of Anno_Prec with A050_ExpAutoSC, model 4 and its export made now (A050Esercizi).
    static void CreaContabilita(DbConfig objDbConfig)
    {
        string strAna = NomeDb(objDbConfig, "ITANAGRAARC"), strTab = NomeDb(objDbConfig, "ITCONTABTAB"), strArc = NomeDb(objDbConfig, "ITCONTABARC-" + intAzienda);
        foreach (string strDb in new[] { strAna, strTab, strArc })
            Esegui(objDbConfig, "CREATE DATABASE IF NOT EXISTS " + strDb);
        Esegui(objDbConfig, "CREATE TABLE IF NOT EXISTS " + strAna + ".A001DatiAnagrafica (PK_NumIdAna INT PRIMARY KEY, A001_CodFis VARCHAR(16), A001_SubIns VARCHAR(1))");
        Esegui(objDbConfig, "CREATE TABLE IF NOT EXISTS " + strTab + ".T001Aziende (PK_CodiceAzienda INT PRIMARY KEY, T001_NumIdAna INT)");
        Esegui(objDbConfig, "CREATE TABLE IF NOT EXISTS " + strArc + ".A050Esercizi (Pk_IdArc INT, A050_DataFine DATE, A050_ExpAutoSC BOOLEAN, "
            + "A050_Modello SMALLINT, A050_ExpExecuteCIData DATETIME NULL, A050_ExpAutoSCData DATETIME NULL)");
        Esegui(objDbConfig, "DELETE FROM " + strAna + ".A001DatiAnagrafica WHERE PK_NumIdAna = @p0 OR A001_CodFis = @p1", intNumIdAna, strCodFis);
        Esegui(objDbConfig, "INSERT INTO " + strAna + ".A001DatiAnagrafica VALUES (@p0, @p1, @p2)", intNumIdAna, strCodFis, " ");
        Esegui(objDbConfig, "DELETE FROM " + strTab + ".T001Aziende WHERE PK_CodiceAzienda = @p0 OR T001_NumIdAna = @p1", intAzienda, intNumIdAna);
        Esegui(objDbConfig, "INSERT INTO " + strTab + ".T001Aziende VALUES (@p0, @p1)", intAzienda, intNumIdAna);
        Esegui(objDbConfig, "DELETE FROM " + strArc + ".A050Esercizi WHERE Pk_IdArc = @p0", intAzienda);
        Esegui(objDbConfig, "INSERT INTO " + strArc + ".A050Esercizi VALUES (@p0, @p1, @p2, @p3, NULL, @p4)",
            intAzienda, new DateTime(int.Parse(CommonLibrary.Ambient.Anno_Prec), 12, 31), true, 4, DateTime.Now);
    }

    static string NomeDb(DbConfig objDbConfig, string strDb)
    {
        return "`" + (objDbConfig.DbUnico ? objDbConfig.NomeDbUnico : strDb) + "`";
    }

    static void Esegui(DbConfig objDbConfig, string strSql, params object[] aValori)
    {
        MySqlConnectionStringBuilder csb = new MySqlConnectionStringBuilder { Server = objDbConfig.Server, Port = (uint)objDbConfig.Port, UserID = objDbConfig.User, Password = objDbConfig.Password };
        using (MySqlConnection con = new MySqlConnection(csb.ConnectionString))
        using (MySqlCommand cmd = new MySqlCommand(strSql, con))
        {
            con.Open();
            for (int i = 0; i < aValori.Length; i++)
                cmd.Parameters.AddWithValue("@p" + i, aValori[i]);
            cmd.ExecuteNonQuery();
        }
    }

    // The taxpayer's declaration of the archive, with its rows below (740_088), through the persistence library.
    static dsAnagrafica740 LeggiDichiarazione()
    {
        Conditions objConditions = new Conditions();
        objConditions.AddNewCondition("", "740_001", "Sys_NumArc", "=", strNumArc);
        objConditions.AddNewCondition("AND", "740_001", "KeyCodFis", "=", strCodFis);
        return (dsAnagrafica740)AcdaGenerico.FindByGerarchico(new dsAnagrafica740(), "740_001", objConditions);
    }

    // A new declaration of the taxpayer, numbered after the last one of the archive.
    static void ScriviDichiarazione()
    {
        Conditions objConditions = new Conditions();
        objConditions.AddNewCondition("", "740_001", "Sys_NumArc", "=", strNumArc);
        dsAnagrafica740 ds = (dsAnagrafica740)AcdaGenerico.FindBy(new dsAnagrafica740(), "740_001", objConditions);
        int intKeyDic = 0;
        foreach (dsAnagrafica740._740_001Row dr in ds._740_001.Rows)
            intKeyDic = Math.Max(intKeyDic, int.Parse(dr.KeyDic));

        dsAnagrafica740._740_001Row dr001 = ds._740_001.New_740_001Row();
        dr001.KeyDic = (intKeyDic + 1).ToString("0000");
        dr001.Sys_NumArc = strNumArc;
        dr001.KeyCodFis = strCodFis;
        dr001.CodFis = strCodFis;
        dr001.KeyRagSoc = "ROSSI MARIO";
        dr001.Cognome = "ROSSI";
        dr001.Nome = "MARIO";
        ds._740_001.Add_740_001Row(dr001);
        dsAnagrafica740._740_088Row dr088 = ds._740_088.New_740_088Row();
        dr088.ChiavePadre = dr001.KeyDic;
        dr088.ChiaveCustom = "088";
        dr088.Sys_NumArc = strNumArc;
        dr088.Sys_NumDic = int.Parse(dr088.ChiavePadre);
        ds._740_088.Add_740_088Row(dr088);
        AcdaBase.ScriviDati(ds);
    }
}
