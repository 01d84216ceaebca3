Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_011
    Inherits DataSetBase

    Partial Public Class _740_011Row
        Inherits DataRowBase

        Private dt740_011 As _740_011DataTable


        Public Property P23_CalcContrLav() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.P23_CalcContrLavColumn), Me.dt740_011.P23_CalcContrLavColumn.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P23_CalcContrLavColumn), value, Me.dt740_011.P23_CalcContrLavColumn.ColumnName)
            End Set
        End Property
        Public Property P23_ContrLav() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P23_ContrLavColumn), Me.dt740_011.P23_ContrLavColumn.ColumnName)
            End Get
            Set(value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P23_ContrLavColumn), value, Me.dt740_011.P23_ContrLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P23_ContrLav(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P23_ContrLavColumn), Me.dt740_011.P23_ContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P24_IstRelDest() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.P24_IstRelDestColumn), Me.dt740_011.P24_IstRelDestColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P24_IstRelDest della tabella 740_011", value.ToString()))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_011.P24_IstRelDestColumn), value, Me.dt740_011.P24_IstRelDestColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property P26Cod_1() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.P26Cod_1Column), Me.dt740_011.P26Cod_1Column.ColumnName)
            End Get
            Set(value As Short)
                If Array.IndexOf("0|6|7|8|9|12|13|21".Split("|"c), value.ToString()) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_1 della tabella 740_011", value.ToString()))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_011.P26Cod_1Column), value, Me.dt740_011.P26Cod_1Column.ColumnName)
                End If
            End Set
        End Property
        Public Property P32_DatStip() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.P32_DatStipColumn), Me.dt740_011.P32_DatStipColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P32_DatStipColumn), value, Me.dt740_011.P32_DatStipColumn.ColumnName)
            End Set
        End Property
        Public Property P32_Int() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P32_IntColumn), Me.dt740_011.P32_IntColumn.ColumnName)
            End Get
            Set(value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P32_IntColumn), value, Me.dt740_011.P32_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P32_Int(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P32_IntColumn), Me.dt740_011.P32_IntColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P32_IntCalc() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P32_IntCalcColumn), Me.dt740_011.P32_IntCalcColumn.ColumnName)
            End Get
            Set(value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P32_IntCalcColumn), value, Me.dt740_011.P32_IntCalcColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P32_IntCalc(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P32_IntCalcColumn), Me.dt740_011.P32_IntCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P33_SommeRest() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P33_SommeRestColumn), Me.dt740_011.P33_SommeRestColumn.ColumnName)
            End Get
            Set(value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P33_SommeRestColumn), value, Me.dt740_011.P33_SommeRestColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P33_SommeRest(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P33_SommeRestColumn), Me.dt740_011.P33_SommeRestColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P34_ParIva() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.P34_ParIvaColumn), Me.dt740_011.P34_ParIvaColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P34_ParIvaColumn), value, Me.dt740_011.P34_ParIvaColumn.ColumnName)
            End Set
        End Property
        Public Property P36_DedRic() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P36_DedRicColumn), Me.dt740_011.P36_DedRicColumn.ColumnName)
            End Get
            Set(value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P36_DedRicColumn), value, Me.dt740_011.P36_DedRicColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P36_DedRic(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P36_DedRicColumn), Me.dt740_011.P36_DedRicColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P_Anno() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.P_AnnoColumn), Me.dt740_011.P_AnnoColumn.ColumnName)
            End Get
            Set(value As String)
                If value <> "" AndAlso Array.IndexOf("    |2015|2016|2017|2018|2019|2020|2021|2022|2023|2024".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P_Anno della tabella 740_011", value))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_011.P_AnnoColumn), value, Me.dt740_011.P_AnnoColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property P_Periodo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.P_PeriodoColumn), Me.dt740_011.P_PeriodoColumn.ColumnName)
            End Get
            Set(value As Short)
                If Array.IndexOf("0|4|5|6|7|8|9|10|11|12|13|15|16|17|18|19|20|21|22".Split("|"c), value.ToString()) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P_Periodo della tabella 740_011", value.ToString()))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_011.P_PeriodoColumn), value, Me.dt740_011.P_PeriodoColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property P_CodFisCom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.P_CodFisComColumn), Me.dt740_011.P_CodFisComColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P_CodFisComColumn), value, Me.dt740_011.P_CodFisComColumn.ColumnName)
            End Set
        End Property
        Public Property P_Tipo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.P_TipoColumn), Me.dt740_011.P_TipoColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P_Tipo della tabella 740_011", value.ToString()))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_011.P_TipoColumn), value, Me.dt740_011.P_TipoColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property P_CasiPar() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.P_CasiParColumn), Me.dt740_011.P_CasiParColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P_CasiPar della tabella 740_011", value.ToString()))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_011.P_CasiParColumn), value, Me.dt740_011.P_CasiParColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property P_MaggSisma() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.P_MaggSismaColumn), Me.dt740_011.P_MaggSismaColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P_MaggSismaColumn), value, Me.dt740_011.P_MaggSismaColumn.ColumnName)
            End Set
        End Property
        Public Property P_Rata() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.P_RataColumn), Me.dt740_011.P_RataColumn.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P_RataColumn), value, Me.dt740_011.P_RataColumn.ColumnName)
            End Set
        End Property
        Public Property P_CalcSpese() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.P_CalcSpeseColumn), Me.dt740_011.P_CalcSpeseColumn.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P_CalcSpeseColumn), value, Me.dt740_011.P_CalcSpeseColumn.ColumnName)
            End Set
        End Property
        Public Property P_TotSpeseC9() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P_TotSpeseC9Column), Me.dt740_011.P_TotSpeseC9Column.ColumnName)
            End Get
            Set(value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P_TotSpeseC9Column), value, Me.dt740_011.P_TotSpeseC9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P_TotSpeseC9(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_011.P_TotSpeseC9Column), Me.dt740_011.P_TotSpeseC9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PIII_DatVendDonaz() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.PIII_DatVendDonazColumn), Me.dt740_011.PIII_DatVendDonazColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.PIII_DatVendDonazColumn), value, Me.dt740_011.PIII_DatVendDonazColumn.ColumnName)
            End Set
        End Property
        Public Property P_EscludiIIIB() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.P_EscludiIIIBColumn), Me.dt740_011.P_EscludiIIIBColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.P_EscludiIIIBColumn), value, Me.dt740_011.P_EscludiIIIBColumn.ColumnName)
            End Set
        End Property
        Public Property PIII_IdImmobile() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_011.PIII_IdImmobileColumn), Me.dt740_011.PIII_IdImmobileColumn.ColumnName)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_011.PIII_IdImmobileColumn), value, Me.dt740_011.PIII_IdImmobileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIII_IdImmobile(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_011.PIII_IdImmobileColumn), Me.dt740_011.PIII_IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PIII_Condominio() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.PIII_CondominioColumn), Me.dt740_011.PIII_CondominioColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.PIII_CondominioColumn), value, Me.dt740_011.PIII_CondominioColumn.ColumnName)
            End Set
        End Property
        Public Property PIII_CodCom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.PIII_CodComColumn), Me.dt740_011.PIII_CodComColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.PIII_CodComColumn), value, Me.dt740_011.PIII_CodComColumn.ColumnName)
            End Set
        End Property
        Public Property PIII_FlagLoc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.PIII_FlagLocColumn), Me.dt740_011.PIII_FlagLocColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.PIII_FlagLocColumn), value, Me.dt740_011.PIII_FlagLocColumn.ColumnName)
            End Set
        End Property
        Public Property PIII_Comune() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.PIII_ComuneColumn), Me.dt740_011.PIII_ComuneColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.PIII_ComuneColumn), value, Me.dt740_011.PIII_ComuneColumn.ColumnName)
            End Set
        End Property
        Public Property PIII_TerUrb() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_011.PIII_TerUrbColumn), Me.dt740_011.PIII_TerUrbColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PIII_TerUrb della tabella 740_011", value.ToString()))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_011.PIII_TerUrbColumn), value, Me.dt740_011.PIII_TerUrbColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property PIII_UrbCom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_011.PIII_UrbComColumn), Me.dt740_011.PIII_UrbComColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_011.PIII_UrbComColumn), value, Me.dt740_011.PIII_UrbComColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
