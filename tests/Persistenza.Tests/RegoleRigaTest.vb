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

    <Fact>
    Public Sub ImpostazioneScriveLaColonnaDelNome()
        Dim dt043 As ds740_043._740_043DataTable = New ds740_043()._740_043
        Dim dr043 As ds740_043._740_043Row = dt043.New_740_043Row()
        dr043.DatVar = "01012025"
        Assert.Equal("01012025", dr043(dt043.DatVarColumn))

        Dim dt059 As ds740_059._740_059DataTable = New ds740_059()._740_059
        Dim dr059 As ds740_059._740_059Row = dt059.New_740_059Row()
        dr059.N3_GGPer = 120
        Assert.Equal(120S, dr059.N3_GGPer)
    End Sub

    <Fact>
    Public Sub LetturaNonModificaLaRiga()
        Dim dt As ds740_065._740_065DataTable = New ds740_065()._740_065
        Dim dr As ds740_065._740_065Row = dt.New_740_065Row()
        dr.ChiavePadreDic = "0002" : dr.ChiavePadreCustom = "" : dr.ChiaveCustom = "" : dr.Sys_NumArc = "001" : dr.Sys_NumDic = 2
        dr.M61c1 = "1"
        dt.Add_740_065Row(dr)
        dt.AcceptChanges()
        Assert.Equal("1", dr.M61c1)
        Assert.Equal(0L, dr.M61c2)
        Assert.Equal(Data.DataRowState.Unchanged, dr.RowState)
    End Sub

End Class
