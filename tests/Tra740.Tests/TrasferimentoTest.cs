// The transfer from accounting through Run, as the start calls it, on files the tests write.
using System;
using System.Data;
using System.IO;
using System.Linq;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;
using Xunit;

namespace Tra740.Tests
{
    /// <summary>
    /// Drives the transfer through Run on fixed-width files written by the tests, then checks the
    /// archive rows, log lines and colors file it leaves. TrasferimentoTest covers the taxpayer
    /// record alone: a first run creates declaration 0002, a second run with a new address updates
    /// it, and a code that is not allowed is reported and not stored. QuadriTest writes the
    /// taxpayer record and eleven quadro files and transfers them once in a shared fixture. Each of
    /// its cases checks one quadro's table and log line.
    /// </summary>
    public class TrasferimentoTest
    {
        internal const string CodFis = "BNCLRA75E52A944I";
        /// <summary>
        /// The record layouts, shared by every test that writes a file.
        /// </summary>
        internal static readonly dsTmpTraPF Tracciati = new dsTmpTraPF();

        /// <summary>A 740-ANA record of the taxpayer BIANCHI LAURA (period 2024) resident at the address given.</summary>
        internal static string Anagrafica(string strCodFis = CodFis, string strTipoDich = "1", string strDatVarRes = "01032019", string strIndRes = "VIA DELL'INDIPENDENZA 12", int intEveNat = 0)
        {
            // Dates become GGMMAAAA text through Record, while DatVarRes is passed as a ready
            // string and the number EveNat is padded with zeros to its field length.
            return Ambiente.Record(Tracciati.X801Anagra, new
            {
                CodFis = strCodFis, ImpDal = new DateTime(2024, 1, 1), ImpAl = new DateTime(2024, 12, 31), TipoDich = strTipoDich,
                Cognome = "BIANCHI", Nome = "LAURA", Sesso = "F", DatNas = new DateTime(1975, 5, 12), CodCom = "A944", ComNas = "BOLOGNA", ProNas = "BO",
                DatVarRes = strDatVarRes, CodComRes = "A944", ComRes = "BOLOGNA", ProRes = "BO", CapRes = "40126", IndRes = strIndRes, EveNat = intEveNat
            });
        }

        /// <summary>The log line of the transfer of strQuadro (as the log names it) for the taxpayer's declaration strKeyDic.</summary>
        internal static string Riga(string strKeyDic, string strQuadro)
        {
            // Example: Riga("0002", "Acconti") gives the log line with period
            // 01/01/2024-31/12/2024, the code followed by a space, and "Acconti" padded to 17
            // characters.
            return "| " + strKeyDic + " |01/01/2024|31/12/2024|O| |" + CodFis + " |" + strQuadro.PadRight(17) + "|X|";
        }

        [Fact]
        public void NuovaDichiarazioneEAggiornamento()
        {
            Ambiente a = new Ambiente();
            a.Scrivi("740-ANA", Anagrafica());
            Assert.True(a.Run(Ambiente.Lancio));
            Assert.Empty(a.Messaggi);
            Assert.Contains(Riga("0002", "Frontespizio"), a.Log());
            // The taxpayer's declaration is expected under KeyDic 0002, the key every later check
            // uses.
            DataRow dr001 = Ambiente.Righe("740_001", "KeyCodFis = '" + CodFis + " '").Rows.Cast<DataRow>().Single();
            Assert.Equal("0002", dr001["KeyDic"]);
            Assert.Equal("BIANCHI LAURA", dr001["KeyRagSoc"]);
            // The file's dates 01012024 and 31122024 are stored as 20240101 and 20241231;
            // DatVarRes stays in the file's order.
            Assert.Equal("20240101", dr001["ImpDal"]);
            Assert.Equal("20241231", dr001["ImpAl"]);
            Assert.Equal("01032019", dr001["DatVarRes"]);
            // The address VIA DELL'INDIPENDENZA 12 is split into type VIA, street
            // DELL'INDIPENDENZA and number 12.
            Assert.Equal("VIA", dr001["TipoRes"]);
            Assert.Equal("DELL'INDIPENDENZA", dr001["IndRes"]);
            Assert.Equal("12", dr001["NumCivRes"]);
            Assert.Equal("EMILIA ROMAGNA", dr001["DesReg"]);
            foreach (string strTabella in new[] { "740_088", "740_012", "740_019", "740_027", "740_035", "740_450" })
                Assert.Single(Ambiente.Righe(strTabella, "ChiavePadre = '0002'").Rows);

            // A second run for the same code, with a later change date and a new address.
            a.Scrivi("740-ANA", Anagrafica(strDatVarRes: "15062024", strIndRes: "VIA UGO BASSI 7"));
            Assert.True(a.Run(Ambiente.Lancio));
            Assert.Contains(Riga("0002", "Frontespizio"), a.Log());
            // There is still one row under 0002: the second run updated the declaration rather
            // than adding one.
            dr001 = Ambiente.Righe("740_001", "KeyCodFis = '" + CodFis + " '").Rows.Cast<DataRow>().Single();
            Assert.Equal("15062024", dr001["DatVarRes"]);
            Assert.Equal("UGO BASSI", dr001["IndRes"]);
            Assert.Equal("7", dr001["NumCivRes"]);
            // The update stamps today's date, as ddMMyyyy, on the declaration's 740_088 row.
            Assert.Equal(DateTime.Now.ToString("ddMMyyyy"), Ambiente.Righe("740_088", "ChiavePadre = '0002'").Rows[0]["Var_Data"]);
        }

        [Fact]
        public void CodiceNonAmmessoNonRegistrato()
        {
            Ambiente a = new Ambiente();
            a.Scrivi("740-ANA", Anagrafica(intEveNat: 9));
            // Run still returns true: the code that is not allowed shows a message box, not a
            // failure.
            Assert.True(a.Run(Ambiente.Lancio));
            Assert.Equal(new[] { "Il valore 9 non e' un valore ammesso nel combo associato alla colonna EveNat della tabella 740_001" }, a.Messaggi);
            Assert.NotEqual("9", Convert.ToString(Ambiente.Righe("740_001", "KeyCodFis = '" + CodFis + " '").Rows[0]["EveNat"]));
        }
    }

    /// <summary>The eleven quadro files, transferred in one run after 740-ANA: each fills its table and has its log line.</summary>
    public class QuadriTest : IClassFixture<QuadriTest.Trasferimento>
    {
        /// <summary>
        /// Built once by xUnit for all cases of QuadriTest: one run on twelve files, whose result,
        /// log and colors file are kept for the checks.
        /// </summary>
        public class Trasferimento
        {
            public readonly bool Esito;
            public readonly string Log;
            public readonly string Colori;

            public Trasferimento()
            {
                dsTmpTraPF t = TrasferimentoTest.Tracciati;
                Func<DataTable, object, string> r = (dt, v) => Ambiente.Record(dt, v);
                // The key fields repeated in every quadro record. Property names such as EC1_Bar
                // keep their underscore because Record drops only the column name's text up to the
                // first '_'.
                var k = new { CodFis = TrasferimentoTest.CodFis, ImpDal = new DateTime(2024, 1, 1), ImpAl = new DateTime(2024, 12, 31), TipoDich = "1" };
                Ambiente a = new Ambiente();
                a.Scrivi("740-ANA", TrasferimentoTest.Anagrafica());
                a.Scrivi("740-D", r(t.X814RD, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, CodifNew = "011100", D10Agri = 12000 }));
                a.Scrivi("740-E", r(t.X802RE, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, E1Codif = "711100", E2 = 45000 }));
                a.Scrivi("740-F", r(t.X804RF, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, F1Codif = "476100", F4F5 = 18000 }));
                a.Scrivi("740-G", r(t.X803RG, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, G1Codif = "476100", RicAltro = 1500 }));
                a.Scrivi("740-AC1", r(t.X807AC1, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, CodFisC = "91234560372", Denominazione = "CONDOMINIO", AC2_Foglio = "0123" }));
                a.Scrivi("740-AC2", r(t.X808AC2, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, CodFisC = "91234560372", CodFisF = "RSSMRA80A01H501U", Cognome = "ROSSI", ImpAcq = 2400 }));
                // True is written as X in the EC1_Bar field.
                a.Scrivi("740-EC", r(t.X810EC, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, EC1_Bar = true, EC1_Dec = 1000 }));
                a.Scrivi("740-ACC", r(t.X813Acc, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, RN_IAcc = 1200, N37 = 500, CredAnnoPrecF24 = 300 }));
                a.Scrivi("740-LM", r(t.X815LM, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, LM1 = "731102", LM2 = 30000 }));
                a.Scrivi("740-RX", r(t.X817RX, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, CompVO = "X" }));
                a.Scrivi("740-RS", r(t.X818RS, new { k.CodFis, k.ImpDal, k.ImpAl, k.TipoDich, CodFiscale = "BNCGLI05P10A944D", Reddito = 5000 }));
                Esito = a.Run(Ambiente.Lancio);
                Log = a.Log();
                // The colors file is named after the declaration key 0002, under archive folder
                // 001.
                Colori = File.ReadAllText(a.Locale(Ambiente.Programma + @"\ARCHIVI\001\CLR0002.XML"));
            }
        }

        private readonly Trasferimento _objTrasferimento;

        public QuadriTest(Trasferimento objTrasferimento)
        {
            _objTrasferimento = objTrasferimento;
        }

        /// <summary>
        /// Each case gives the quadro name as the log writes it, the table, its key column
        /// (ChiavePadre or ChiavePadreDic), a column and its expected text.
        /// </summary>
        [Theory]
        [InlineData("Quadro RD", "740_110", "ChiavePadre", "D10Agri", "12000")]
        [InlineData("RE/Dati x ISA", "740_015", "ChiavePadre", "E2AltriComp", "45000")]
        [InlineData("RF/Dati x ISA", "740_072", "ChiavePadre", "UtileEserc", "18000")]
        [InlineData("RG/Dati x ISA", "740_044", "ChiavePadre", "RicAltro", "1500")]
        [InlineData("Quadro AC", "740_048", "ChiavePadre", "KeyCodFis", "91234560372")]
        [InlineData("Quadro AC-For", "740_049", "ChiavePadreDic", "ImpAcq", "2400")]
        [InlineData("Ex quadro EC", "740_031", "ChiavePadre", "EC1_Dec", "1000")]
        [InlineData("Acconti", "740_030", "ChiavePadre", "N37", "500")]
        [InlineData("QUADRO LM", "740_058", "ChiavePadre", "LM2", "30000")]
        [InlineData("Quadro RX", "740_088", "ChiavePadre", "CompVO", "X")]
        [InlineData("Quadro RS Obbl.", "740_079", "ChiavePadreDic", "Reddito", "5000")]
        public void QuadroTrasferito(string strQuadro, string strTabella, string strChiave, string strColonna, string strValore)
        {
            Assert.True(_objTrasferimento.Esito);
            Assert.Contains(TrasferimentoTest.Riga("0002", strQuadro), _objTrasferimento.Log);
            DataRow dr = Ambiente.Righe(strTabella, strChiave + " = '0002'").Rows.Cast<DataRow>().Single();
            // Convert.ToString lets number and text columns both compare as strings, so 12000 is
            // checked as "12000".
            Assert.Equal(strValore, Convert.ToString(dr[strColonna]));
        }

        [Fact]
        public void AccontiColoraLaSezioneContributi()
        {
            // Only the colors file shows this: the Acconti record makes it list table 740_152.
            Assert.Contains("<Tabella>740_152</Tabella>", _objTrasferimento.Colori);
        }
    }
}
