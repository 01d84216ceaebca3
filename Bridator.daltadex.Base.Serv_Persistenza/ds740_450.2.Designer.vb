Option Explicit On
Option Infer Off
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_450
    Inherits DataSetBase

    Partial Public Class _740_450Row
        Inherits DataRowBase
        Private dt740_450 As _740_450DataTable

        Public Property X_CalcCredIRES() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_450.X_CalcCredIRESColumn), dt740_450.X_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_CalcCredIRES della tabella 740_450", value.ToString))
                    Return
                End If
                Me.SetField(Me(dt740_450.X_CalcCredIRESColumn), value, dt740_450.X_CalcCredIRESColumn.ColumnName)
            End Set
        End Property
        Public Property X_CreDimAcc() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.X_CreDimAccColumn), dt740_450.X_CreDimAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_450.X_CreDimAccColumn), value, dt740_450.X_CreDimAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.X_CreDimAccColumn), dt740_450.X_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_TotCreF24_RU() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_TotCreF24_RUColumn), dt740_450.X_TotCreF24_RUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_TotCreF24_RUColumn), value, dt740_450.X_TotCreF24_RUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_TotCreF24_RU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_TotCreF24_RUColumn), dt740_450.X_TotCreF24_RUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_CreDimAccRU() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.X_CreDimAccRUColumn), dt740_450.X_CreDimAccRUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_450.X_CreDimAccRUColumn), value, dt740_450.X_CreDimAccRUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_CreDimAccRU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.X_CreDimAccRUColumn), dt740_450.X_CreDimAccRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_Calc_Acc() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_450.X_Calc_AccColumn), dt740_450.X_Calc_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_Calc_Acc della tabella 740_450", value.ToString))
                    Return
                End If
                Me.SetField(Me(dt740_450.X_Calc_AccColumn), value, dt740_450.X_Calc_AccColumn.ColumnName)
            End Set
        End Property
        Public Property X_Ridetermina_I() As String
            Get
                Return Me.GetFieldString(Me(dt740_450.X_Ridetermina_IColumn), dt740_450.X_Ridetermina_IColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_450.X_Ridetermina_IColumn), value, dt740_450.X_Ridetermina_IColumn.ColumnName)
            End Set
        End Property
        Public Property X_Ridetermina() As String
            Get
                Return Me.GetFieldString(Me(dt740_450.X_RideterminaColumn), dt740_450.X_RideterminaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_450.X_RideterminaColumn), value, dt740_450.X_RideterminaColumn.ColumnName)
            End Set
        End Property
        Public Property X_ImpSog() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.X_ImpSogColumn), dt740_450.X_ImpSogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_450.X_ImpSogColumn), value, dt740_450.X_ImpSogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_ImpSog(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.X_ImpSogColumn), dt740_450.X_ImpSogColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_Acc98() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_Acc98Column), dt740_450.X_Acc98Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_Acc98Column), value, dt740_450.X_Acc98Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_Acc98(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_Acc98Column), dt740_450.X_Acc98Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_IAcc40() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IAcc40Column), dt740_450.X_IAcc40Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_IAcc40Column), value, dt740_450.X_IAcc40Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_IAcc40(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IAcc40Column), dt740_450.X_IAcc40Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_Acc1() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_Acc1Column), dt740_450.X_Acc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_Acc1Column), value, dt740_450.X_Acc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_Acc1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_Acc1Column), dt740_450.X_Acc1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_Acc1_Vers() As String
            Get
                Return Me.GetFieldString(Me(dt740_450.X_Acc1_VersColumn), dt740_450.X_Acc1_VersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_450.X_Acc1_VersColumn), value, dt740_450.X_Acc1_VersColumn.ColumnName)
            End Set
        End Property
        Public Property X_IIAcc60() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IIAcc60Column), dt740_450.X_IIAcc60Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_IIAcc60Column), value, dt740_450.X_IIAcc60Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_IIAcc60(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IIAcc60Column), dt740_450.X_IIAcc60Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_Acc2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_Acc2Column), dt740_450.X_Acc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_Acc2Column), value, dt740_450.X_Acc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_Acc2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_Acc2Column), dt740_450.X_Acc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_AccRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_AccRidColumn), dt740_450.X_AccRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_AccRidColumn), value, dt740_450.X_AccRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_AccRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_AccRidColumn), dt740_450.X_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_IAccDovRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IAccDovRidColumn), dt740_450.X_IAccDovRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_IAccDovRidColumn), value, dt740_450.X_IAccDovRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IAccDovRidColumn), dt740_450.X_IAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_IIAccDovRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IIAccDovRidColumn), dt740_450.X_IIAccDovRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_IIAccDovRidColumn), value, dt740_450.X_IIAccDovRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IIAccDovRidColumn), dt740_450.X_IIAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_IAccDaVersRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IAccDaVersRidColumn), dt740_450.X_IAccDaVersRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_IAccDaVersRidColumn), value, dt740_450.X_IAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IAccDaVersRidColumn), dt740_450.X_IAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_IIAccDaVersRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IIAccDaVersRidColumn), dt740_450.X_IIAccDaVersRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_IIAccDaVersRidColumn), value, dt740_450.X_IIAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IIAccDaVersRidColumn), dt740_450.X_IIAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X_IrpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IrpCreColumn), dt740_450.X_IrpCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_450.X_IrpCreColumn), value, dt740_450.X_IrpCreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_450.X_IrpCreColumn), dt740_450.X_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N_N61CasiPart() As String
            Get
                Return Me.GetFieldString(Me(dt740_450.N_N61CasiPartColumn), dt740_450.N_N61CasiPartColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_450.N_N61CasiPartColumn), value, dt740_450.N_N61CasiPartColumn.ColumnName)
            End Set
        End Property
        Public Property N_N61RedComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.N_N61RedCompColumn), dt740_450.N_N61RedCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_450.N_N61RedCompColumn), value, dt740_450.N_N61RedCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N_N61RedComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.N_N61RedCompColumn), dt740_450.N_N61RedCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N_N61ImpNetta() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.N_N61ImpNettaColumn), dt740_450.N_N61ImpNettaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_450.N_N61ImpNettaColumn), value, dt740_450.N_N61ImpNettaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N_N61ImpNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.N_N61ImpNettaColumn), dt740_450.N_N61ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N_N61Diff() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_450.N_N61DiffColumn), dt740_450.N_N61DiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_450.N_N61DiffColumn), value, dt740_450.N_N61DiffColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
