// The error paths of the transfer (Run): launch, file length, and the records the log refuses.
using System;
using System.Linq;
using Xunit;

namespace Tra740.Tests
{
    /// <summary>
    /// Runs the transfer on bad launches and bad files and checks what it reports. A short command
    /// line, or a file whose length breaks the record layout, makes Run return false with one
    /// message box. Refused records let Run succeed and leave only a log line.
    /// </summary>
    public class ErroriTest
    {
        [Fact]
        public void MenoDiOttoArgomenti()
        {
            Ambiente a = new Ambiente();
            // Six of the nine launch arguments, which makes seven entries once Run puts the
            // program name first.
            Assert.False(a.Run(Ambiente.Lancio.Take(6).ToArray()));
            Assert.Equal(new[] { "Non sono stati indicati tutti i parametri di lancio" }, a.Messaggi);
        }

        [Fact]
        public void LunghezzaFileNonMultiploDelRecord()
        {
            Ambiente a = new Ambiente();
            // The extra X leaves the file one byte beyond a whole number of records.
            a.Scrivi("740-ANA", TrasferimentoTest.Anagrafica() + "X");
            Assert.False(a.Run(Ambiente.Lancio));
            Assert.Equal(new[] { "La lunghezza del file 740-ANA non corrisponde al tracciato record: il trasferimento non viene eseguito." }, a.Messaggi);
            Assert.DoesNotContain("Frontespizio", a.Log());
            Assert.Empty(Ambiente.Righe("740_001", "KeyCodFis LIKE '" + TrasferimentoTest.CodFis + "%'").Rows);
        }

        [Theory]
        [InlineData("740-ANA", "BNCLRA75E52A944", "1", "Codice fiscale errato")]
        [InlineData("740-ANA", TrasferimentoTest.CodFis, "6", "Tipo dichiarazione non ammesso")]
        [InlineData("740-ANA", "VRDGPP70C15F205N", "1", "Dichiarazione chiusa")]
        [InlineData("740-D", TrasferimentoTest.CodFis, "1", "Dichiarazione inesistente in archivio Redditi PF")]
        public void RecordRifiutato(string strFile, string strCodFis, string strTipoDich, string strMessaggio)
        {
            Ambiente a = new Ambiente();
            // Gives the 740_088 rows of declaration 0001 PronSta 'X' before the run.
            Ambiente.Esegui("UPDATE `BNSTUDIO-2025`.`740_088` SET PronSta = 'X' WHERE ChiavePadre = '0001'");
            a.Scrivi(strFile, strFile == "740-ANA" ? TrasferimentoTest.Anagrafica(strCodFis, strTipoDich)
                : Ambiente.Record(TrasferimentoTest.Tracciati.X814RD, new { CodFis = strCodFis, TipoDich = strTipoDich, D10Agri = 100 }));
            Assert.True(a.Run(Ambiente.Lancio));
            Assert.Empty(a.Messaggi);
            Assert.Contains(strCodFis.PadRight(17) + "|", a.Log().Split('\n').Single(r => r.Contains(strMessaggio)));
            // Archive 001 still holds a single 740_001 row: the refused record added none.
            Assert.Single(Ambiente.Righe("740_001").Rows);
        }
    }
}
