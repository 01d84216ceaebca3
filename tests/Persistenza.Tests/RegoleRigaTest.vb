Imports Bridator.daltadex.Base.Serv_Persistenza
Imports Xunit

' The rules the transfer and the export check rest on, through typed rows of the archive.
Public Class RegoleRigaTest

    ''' <summary>
    ''' The typed decimal property called with True returns the stored value negated (12.5 becomes
    ''' -12.5). With DBNull in the cells, the decimal reads 0 and the text reads "" instead of
    ''' throwing.
    ''' </summary>
    <Fact>
    Public Sub LetturaConSegnoEVuotoDelTipo()
        Dim dt As ds740_012._740_012DataTable = New ds740_012()._740_012
        Dim dr As ds740_012._740_012Row = dt.New_740_012Row()
        dr.ImpSost24_Tass_3 = 12.5D
        Assert.Equal(12.5D, dr.ImpSost24_Tass_3(False))
        Assert.Equal(-12.5D, dr.ImpSost24_Tass_3(True))

        ' The cells are written through the column indexer, so the getters are tested on a real
        ' DBNull without going through the typed setters.
        dr(dt.ImpSost24_Tass_3Column) = DBNull.Value
        dr(dt.AnnotazioniColumn) = DBNull.Value
        Assert.Equal(0D, dr.ImpSost24_Tass_3)
        Assert.Equal("", dr.Annotazioni)
    End Sub

    ''' <summary>
    ''' The row is never added to the table, but NewRow already ties it to ds._740_001. The setter
    ''' can therefore reach the set's UcaseString through Table.DataSet: first the text is
    ''' upper-cased, then, with UcaseString off, it is stored as given.
    ''' </summary>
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

    ''' <summary>
    ''' A value set through the typed property must land in the column of the same name, as read
    ''' back through the column indexer. The 120S literal expects N3_GGPer to return 120 as a Short.
    ''' </summary>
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

    ''' <summary>
    ''' The key fields are filled before the row is added. After AcceptChanges, reading a set field
    ''' and an unset one (which gives 0L) must leave RowState Unchanged, so the getters must not
    ''' write to the row.
    ''' </summary>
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

    <Fact>
    Public Sub ValoriDelComboConfrontatiInteri()
        Dim dr003 As ds740_003._740_003Row = New ds740_003()._740_003.New_740_003Row()
        Dim dr684 As ds740_684._740_684Row = New ds740_684()._740_684.New_740_684Row()
        Dim drIMP As dsTraIMP_Dichiarazione._IMP_072Row = New dsTraIMP_Dichiarazione()._IMP_072.New_IMP_072Row()
        dr003.Sesso15 = "F"
        dr684.M31c1 = "A"
        ' The assignments run inside Messaggi because one of them shows a message box that would
        ' otherwise block the test. Exactly one message is expected: the one for "|" in M31c1. The
        ' rejected value leaves "A" in place, Nothing in Sesso15 reads back as "", and 3.0 in
        ' CP1_Aliquota is kept as 3.
        Dim lstMessaggi As List(Of String) = Messaggi(Sub()
                                                          dr003.Sesso15 = Nothing
                                                          dr684.M31c1 = "|"
                                                          drIMP.CP1_Aliquota = 3.0D
                                                      End Sub)
        Assert.Equal({"Il valore | non e' un valore ammesso nel combo associato alla colonna M31c1 della tabella 740_684"}, lstMessaggi)
        Assert.Equal("", dr003.Sesso15)
        Assert.Equal("A", dr684.M31c1)
        Assert.Equal(3D, drIMP.CP1_Aliquota)
    End Sub

    ''' <summary>Runs a, closing every message box it shows; the texts of the boxes.</summary>
    Private Shared Function Messaggi(ByVal a As Action) As List(Of String)
        ' A Windows.Forms.Timer ticks only while a message loop is running. A modal box runs one
        ' while a() is blocked, so the ticks can close it. Each tick records every open form's
        ' private msgbox_text field, or its caption when it has none, and then closes the form. If
        ' a shows nothing, no loop runs, no tick fires and the list stays empty. Using disposes
        ' the timer, so it stops once a returns.
        Dim lst As New List(Of String)
        Using tmr As New Windows.Forms.Timer With {.Interval = 200}
            AddHandler tmr.Tick, Sub()
                                     For Each frm As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().ToList()
                                         Dim fi = frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                         lst.Add(If(fi Is Nothing, frm.Text, CStr(fi.GetValue(frm))))
                                         frm.Close()
                                     Next
                                 End Sub
            tmr.Start()
            a()
        End Using
        Return lst
    End Function

End Class
