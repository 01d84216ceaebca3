Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    'COSTRUTTORE DataRow PER LA TABELLA dt740_620
    Partial Public Class _740_620Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        'PROPRIETA' C5_TotRedd PER LA COLONNA C5_TotRedd DELLA TABELLA 740_620
        Public Property C5_TotRedd() As Long
            Get
                ' The parameterless getter always passes False as the third argument of
                ' GetFieldlong. A caller that needs the other reading has to use the overload
                ' that takes bolNegative.
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotReddColumn), Me.dt740_620.C5_TotReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is handed to SetField together with the cell and the column name.
                ' No range or sign check is made here, so any Long value is passed on.
                Me.SetField(Me(Me.dt740_620.C5_TotReddColumn), Value, Me.dt740_620.C5_TotReddColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_TotRedd PER LA COLONNA C5_TotRedd DELLA TABELLA 740_620
        Public ReadOnly Property C5_TotRedd(ByVal bolNegative As Boolean) As Long
            Get
                ' VB allows a property to be overloaded by its parameter list, and this
                ' overload is ReadOnly. Writes to the column always go through the
                ' parameterless property. Both getters read the same cell and differ only in
                ' the flag passed to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotReddColumn), Me.dt740_620.C5_TotReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_TotRiten PER LA COLONNA C5_TotRiten DELLA TABELLA 740_620
        Public Property C5_TotRiten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotRitenColumn), Me.dt740_620.C5_TotRitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_TotRitenColumn), Value, Me.dt740_620.C5_TotRitenColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_TotRiten PER LA COLONNA C5_TotRiten DELLA TABELLA 740_620
        Public ReadOnly Property C5_TotRiten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotRitenColumn), Me.dt740_620.C5_TotRitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_CItaLavInd PER LA COLONNA C5_CItaLavInd DELLA TABELLA 740_620
        Public Property C5_CItaLavInd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_CItaLavIndColumn), Me.dt740_620.C5_CItaLavIndColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_CItaLavIndColumn), Value, Me.dt740_620.C5_CItaLavIndColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_CItaLavInd PER LA COLONNA C5_CItaLavInd DELLA TABELLA 740_620
        Public ReadOnly Property C5_CItaLavInd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_CItaLavIndColumn), Me.dt740_620.C5_CItaLavIndColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_CItaLavDet PER LA COLONNA C5_CItaLavDet DELLA TABELLA 740_620
        Public Property C5_CItaLavDet() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_CItaLavDetColumn), Me.dt740_620.C5_CItaLavDetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_CItaLavDetColumn), Value, Me.dt740_620.C5_CItaLavDetColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_CItaLavDet PER LA COLONNA C5_CItaLavDet DELLA TABELLA 740_620
        Public ReadOnly Property C5_CItaLavDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_CItaLavDetColumn), Me.dt740_620.C5_CItaLavDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_CItaPensione PER LA COLONNA C5_CItaPensione DELLA TABELLA 740_620
        Public Property C5_CItaPensione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_CItaPensioneColumn), Me.dt740_620.C5_CItaPensioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_CItaPensioneColumn), Value, Me.dt740_620.C5_CItaPensioneColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_CItaPensione PER LA COLONNA C5_CItaPensione DELLA TABELLA 740_620
        Public ReadOnly Property C5_CItaPensione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_CItaPensioneColumn), Me.dt740_620.C5_CItaPensioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_CItaPensioneOrf PER LA COLONNA C5_CItaPensioneOrf DELLA TABELLA 740_620
        Public Property C5_CItaPensioneOrf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_CItaPensioneOrfColumn), Me.dt740_620.C5_CItaPensioneOrfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_CItaPensioneOrfColumn), Value, Me.dt740_620.C5_CItaPensioneOrfColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_CItaPensioneOrf PER LA COLONNA C5_CItaPensioneOrf DELLA TABELLA 740_620
        Public ReadOnly Property C5_CItaPensioneOrf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_CItaPensioneOrfColumn), Me.dt740_620.C5_CItaPensioneOrfColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_TotAddReg PER LA COLONNA C5_TotAddReg DELLA TABELLA 740_620
        Public Property C5_TotAddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotAddRegColumn), Me.dt740_620.C5_TotAddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_TotAddRegColumn), Value, Me.dt740_620.C5_TotAddRegColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_TotAddReg PER LA COLONNA C5_TotAddReg DELLA TABELLA 740_620
        Public ReadOnly Property C5_TotAddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotAddRegColumn), Me.dt740_620.C5_TotAddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_TotAcc PER LA COLONNA C5_TotAcc DELLA TABELLA 740_620
        Public Property C5_TotAcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotAccColumn), Me.dt740_620.C5_TotAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_TotAccColumn), Value, Me.dt740_620.C5_TotAccColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_TotAcc PER LA COLONNA C5_TotAcc DELLA TABELLA 740_620
        Public ReadOnly Property C5_TotAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotAccColumn), Me.dt740_620.C5_TotAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_TotSaldoAddCom PER LA COLONNA C5_TotSaldoAddCom DELLA TABELLA 740_620
        Public Property C5_TotSaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotSaldoAddComColumn), Me.dt740_620.C5_TotSaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_TotSaldoAddComColumn), Value, Me.dt740_620.C5_TotSaldoAddComColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_TotSaldoAddCom PER LA COLONNA C5_TotSaldoAddCom DELLA TABELLA 740_620
        Public ReadOnly Property C5_TotSaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotSaldoAddComColumn), Me.dt740_620.C5_TotSaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_TotAccCor PER LA COLONNA C5_TotAccCor DELLA TABELLA 740_620
        Public Property C5_TotAccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotAccCorColumn), Me.dt740_620.C5_TotAccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_TotAccCorColumn), Value, Me.dt740_620.C5_TotAccCorColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_TotAccCor PER LA COLONNA C5_TotAccCor DELLA TABELLA 740_620
        Public ReadOnly Property C5_TotAccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotAccCorColumn), Me.dt740_620.C5_TotAccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_RITA PER LA COLONNA C5_RITA DELLA TABELLA 740_620
        Public Property C5_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_RITAColumn), Me.dt740_620.C5_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_RITAColumn), Value, Me.dt740_620.C5_RITAColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_RITA PER LA COLONNA C5_RITA DELLA TABELLA 740_620
        Public ReadOnly Property C5_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_RITAColumn), Me.dt740_620.C5_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_Tra391 PER LA COLONNA C5_Tra391 DELLA TABELLA 740_620
        Public Property C5_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_Tra391Column), Me.dt740_620.C5_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_Tra391Column), Value, Me.dt740_620.C5_Tra391Column.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_Tra391 PER LA COLONNA C5_Tra391 DELLA TABELLA 740_620
        Public ReadOnly Property C5_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_Tra391Column), Me.dt740_620.C5_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_TotQuoReddEse PER LA COLONNA C5_TotQuoReddEse DELLA TABELLA 740_620
        Public Property C5_TotQuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotQuoReddEseColumn), Me.dt740_620.C5_TotQuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_TotQuoReddEseColumn), Value, Me.dt740_620.C5_TotQuoReddEseColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_TotQuoReddEse PER LA COLONNA C5_TotQuoReddEse DELLA TABELLA 740_620
        Public ReadOnly Property C5_TotQuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotQuoReddEseColumn), Me.dt740_620.C5_TotQuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_TotEse463 PER LA COLONNA C5_TotEse463 DELLA TABELLA 740_620
        Public Property C5_TotEse463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotEse463Column), Me.dt740_620.C5_TotEse463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_TotEse463Column), Value, Me.dt740_620.C5_TotEse463Column.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_TotEse463 PER LA COLONNA C5_TotEse463 DELLA TABELLA 740_620
        Public ReadOnly Property C5_TotEse463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_TotEse463Column), Me.dt740_620.C5_TotEse463Column.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_RedLav721 PER LA COLONNA C5_RedLav721 DELLA TABELLA 740_620
        Public Property C5_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_RedLav721Column), Me.dt740_620.C5_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_RedLav721Column), Value, Me.dt740_620.C5_RedLav721Column.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_RedLav721 PER LA COLONNA C5_RedLav721 DELLA TABELLA 740_620
        Public ReadOnly Property C5_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_RedLav721Column), Me.dt740_620.C5_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_Bonus723 PER LA COLONNA C5_Bonus723 DELLA TABELLA 740_620
        Public Property C5_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_Bonus723Column), Me.dt740_620.C5_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C5_Bonus723Column), Value, Me.dt740_620.C5_Bonus723Column.ColumnName)
            End Set
        End Property
        'PROPRIETA' C5_Bonus723 PER LA COLONNA C5_Bonus723 DELLA TABELLA 740_620
        Public ReadOnly Property C5_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C5_Bonus723Column), Me.dt740_620.C5_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C5_GGBonus726 PER LA COLONNA C5_GGBonus726 DELLA TABELLA 740_620
        Public Property C5_GGBonus726() As Short
            Get
                ' Short columns have no bolNegative overload and call GetFieldShort with only
                ' the cell and the column name. The setter takes a Short, so a caller
                ' converting from Integer or Long gets an OverflowException for values outside
                ' -32768 to 32767 before SetField is reached.
                Return Me.GetFieldShort(Me(Me.dt740_620.C5_GGBonus726Column), Me.dt740_620.C5_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_620.C5_GGBonus726Column), Value, Me.dt740_620.C5_GGBonus726Column.ColumnName)
            End Set
        End Property
        'PROPRIETA' C6_GiorniDip PER LA COLONNA C6_GiorniDip DELLA TABELLA 740_620
        Public Property C6_GiorniDip() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C6_GiorniDipColumn), Me.dt740_620.C6_GiorniDipColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_620.C6_GiorniDipColumn), Value, Me.dt740_620.C6_GiorniDipColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C6_GiorniPens PER LA COLONNA C6_GiorniPens DELLA TABELLA 740_620
        Public Property C6_GiorniPens() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C6_GiorniPensColumn), Me.dt740_620.C6_GiorniPensColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_620.C6_GiorniPensColumn), Value, Me.dt740_620.C6_GiorniPensColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' DatiModCU_II PER LA COLONNA DatiModCU_II DELLA TABELLA 740_620
        Public Property DatiModCU_II() As Short
            Get
                ' DatiModCU_II is stored as a Short and has no allowed-value list in this
                ' setter, so any Short is written as given.
                Return Me.GetFieldShort(Me(Me.dt740_620.DatiModCU_IIColumn), Me.dt740_620.DatiModCU_IIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_620.DatiModCU_IIColumn), Value, Me.dt740_620.DatiModCU_IIColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C7_AssCon PER LA COLONNA C7_AssCon DELLA TABELLA 740_620
        Public Property C7_AssCon() As String
            Get
                ' This is the only text column of the row. It is read through GetFieldString,
                ' and the setter passes the string on with no length or content check.
                Return Me.GetFieldString(Me(Me.dt740_620.C7_AssConColumn), Me.dt740_620.C7_AssConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_620.C7_AssConColumn), Value, Me.dt740_620.C7_AssConColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C7_Redd PER LA COLONNA C7_Redd DELLA TABELLA 740_620
        Public Property C7_Redd() As Long
            Get
                ' This follows the same pattern as the C5 amounts. The parameterless getter
                ' always passes False, and the read-only overload below passes the caller's
                ' flag unchanged.
                Return Me.GetFieldlong(Me(Me.dt740_620.C7_ReddColumn), Me.dt740_620.C7_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C7_ReddColumn), Value, Me.dt740_620.C7_ReddColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C7_Redd PER LA COLONNA C7_Redd DELLA TABELLA 740_620
        Public ReadOnly Property C7_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C7_ReddColumn), Me.dt740_620.C7_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        'PROPRIETA' C7_AltriDati PER LA COLONNA C7_AltriDati DELLA TABELLA 740_620
        Public Property C7_AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.C7_AltriDatiColumn), Me.dt740_620.C7_AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring search of the decimal text of Value inside "0|1|5".
                ' A Short prints only digits and an optional minus sign, so the only matches
                ' are "0", "1" and "5". For example, 15 gives "15", 10 gives "10" and -1 gives
                ' "-1", and none of these occurs in the list, so all three are refused. The
                ' separators are what make this work: a list written as "015" would also
                ' accept 1 and 15 through "01" and "15". With multi-digit codes a shorter code
                ' is accepted whenever it is part of a listed one; for example, with "0|15",
                ' the value 1 and the value 5 would both pass.
                If Not "0|1|5".Contains(Value.ToString) Then
                    ' A refused value shows a modal message and the setter then returns
                    ' normally, with no exception. The column keeps whatever it held before. A
                    ' caller cannot tell from the assignment alone that the write was refused
                    ' and has to read the property back to check.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C7_AltriDati della tabella {1}", Value.ToString, "740_620"))
                Else
                    ' Only 0, 1 or 5 reach this line, so this property never writes any other
                    ' value to the column. Values loaded into the row by other means are not
                    ' checked by this setter. The getter returns them as stored.
                    Me.SetField(Me(Me.dt740_620.C7_AltriDatiColumn), Value, Me.dt740_620.C7_AltriDatiColumn.ColumnName)
                End If
            End Set
        End Property

        'PROPRIETA' C7_Riten PER LA COLONNA C7_Riten DELLA TABELLA 740_620
        Public Property C7_Riten() As Long
            Get
                ' C7_Riten repeats the amount pattern. The parameterless getter passes False,
                ' and the setter writes the Long unchecked.
                Return Me.GetFieldlong(Me(Me.dt740_620.C7_RitenColumn), Me.dt740_620.C7_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_620.C7_RitenColumn), Value, Me.dt740_620.C7_RitenColumn.ColumnName)
            End Set
        End Property
        'PROPRIETA' C7_Riten PER LA COLONNA C7_Riten DELLA TABELLA 740_620
        Public ReadOnly Property C7_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.C7_RitenColumn), Me.dt740_620.C7_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
