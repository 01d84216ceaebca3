Imports Bridator.daltadex.Base.Serv_Persistenza
Imports Xunit

' The rules the transfer and the export check rest on, through typed rows of the archive.
Public Class RegoleRigaTest

    <Fact>
    Public Sub LetturaConSegnoEVuotoDelTipo()
        Dim dt As ds740_012._740_012DataTable = New ds740_012()._740_012
        Dim dr As ds740_012._740_012Row = dt.New_740_012Row()
        dr.ImpSost24_Tass_3 = 12.5D
        Assert.Equal(12.5D, dr.ImpSost24_Tass_3(False))
        Assert.Equal(-12.5D, dr.ImpSost24_Tass_3(True))

        dr(dt.ImpSost24_Tass_3Column) = DBNull.Value
        dr(dt.AnnotazioniColumn) = DBNull.Value
        Assert.Equal(0D, dr.ImpSost24_Tass_3)
        Assert.Equal("", dr.Annotazioni)
    End Sub

    <Fact>
    Public Sub TestoMaiuscoloSoloConUcaseString()
        Dim ds As New dsAnagrafica740()
        Dim dr As dsAnagrafica740._740_001Row = ds._740_001.New_740_001Row()
        dr.EMail = "Mario.Rossi@Esempio.it"
        Assert.Equal("MARIO.ROSSI@ESEMPIO.IT", dr.EMail)

        ds.UcaseString = False
        dr.EMail = "Mario.Rossi@Esempio.it"
        Assert.Equal("Mario.Rossi@Esempio.it", dr.EMail)
    End Sub

End Class
