Option Strict Off

Partial Public Class ds740_009
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_009Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property P80ProStato() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.P80ProStatoColumn), Me.dt740_009.P80ProStatoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_009.P80ProStatoColumn), value, Me.dt740_009.P80ProStatoColumn.ColumnName)
            End Set
        End Property
        Public Property P80AmmDetrCod1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P80AmmDetrCod1Column), Me.dt740_009.P80AmmDetrCod1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P80AmmDetrCod1Column), value, Me.dt740_009.P80AmmDetrCod1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P80AmmDetrCod1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P80AmmDetrCod1Column), Me.dt740_009.P80AmmDetrCod1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P80AmmDetrCod2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P80AmmDetrCod2Column), Me.dt740_009.P80AmmDetrCod2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P80AmmDetrCod2Column), value, Me.dt740_009.P80AmmDetrCod2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P80AmmDetrCod2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P80AmmDetrCod2Column), Me.dt740_009.P80AmmDetrCod2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P82() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_009.P82Column), Me.dt740_009.P82Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_009.P82Column), value, Me.dt740_009.P82Column.ColumnName)
            End Set
        End Property
        Public Property P83Cod_1() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.P83Cod_1Column), Me.dt740_009.P83Cod_1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P83Cod_1 della tabella 740_009", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_009.P83Cod_1Column), value, Me.dt740_009.P83Cod_1Column.ColumnName)
                End If
            End Set
        End Property
        Public Property P83Dic_1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P83Dic_1Column), Me.dt740_009.P83Dic_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P83Dic_1Column), value, Me.dt740_009.P83Dic_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P83Dic_1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P83Dic_1Column), Me.dt740_009.P83Dic_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P83_1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P83_1Column), Me.dt740_009.P83_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P83_1Column), value, Me.dt740_009.P83_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P83_1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P83_1Column), Me.dt740_009.P83_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P83Cod_2() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.P83Cod_2Column), Me.dt740_009.P83Cod_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P83Cod_2 della tabella 740_009", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_009.P83Cod_2Column), value, Me.dt740_009.P83Cod_2Column.ColumnName)
                End If
            End Set
        End Property
        Public Property P83Dic_2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P83Dic_2Column), Me.dt740_009.P83Dic_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P83Dic_2Column), value, Me.dt740_009.P83Dic_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P83Dic_2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P83Dic_2Column), Me.dt740_009.P83Dic_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P83_2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P83_2Column), Me.dt740_009.P83_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P83_2Column), value, Me.dt740_009.P83_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P83_2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P83_2Column), Me.dt740_009.P83_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumIns_P83() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.NumIns_P83Column), Me.dt740_009.NumIns_P83Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_009.NumIns_P83Column), value, Me.dt740_009.NumIns_P83Column.ColumnName)
            End Set
        End Property
        Public Property P90_Codice() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.P90_CodiceColumn), Me.dt740_009.P90_CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|6|7|8|9|10|11|12|13".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P90_Codice della tabella 740_009", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_009.P90_CodiceColumn), value, Me.dt740_009.P90_CodiceColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property P90_Importo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P90_ImportoColumn), Me.dt740_009.P90_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P90_ImportoColumn), value, Me.dt740_009.P90_ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P90_Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P90_ImportoColumn), Me.dt740_009.P90_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P90_NumIns() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.P90_NumInsColumn), Me.dt740_009.P90_NumInsColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_009.P90_NumInsColumn), value, Me.dt740_009.P90_NumInsColumn.ColumnName)
            End Set
        End Property
        Public Property P91_ImportoC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P91_ImportoC1Column), Me.dt740_009.P91_ImportoC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P91_ImportoC1Column), value, Me.dt740_009.P91_ImportoC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P91_ImportoC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P91_ImportoC1Column), Me.dt740_009.P91_ImportoC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P91_ImportoC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P91_ImportoC2Column), Me.dt740_009.P91_ImportoC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P91_ImportoC2Column), value, Me.dt740_009.P91_ImportoC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P91_ImportoC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P91_ImportoC2Column), Me.dt740_009.P91_ImportoC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P91_ImportoC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P91_ImportoC3Column), Me.dt740_009.P91_ImportoC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P91_ImportoC3Column), value, Me.dt740_009.P91_ImportoC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P91_ImportoC3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P91_ImportoC3Column), Me.dt740_009.P91_ImportoC3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P91_ImportoC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P91_ImportoC4Column), Me.dt740_009.P91_ImportoC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_009.P91_ImportoC4Column), value, Me.dt740_009.P91_ImportoC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P91_ImportoC4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_009.P91_ImportoC4Column), Me.dt740_009.P91_ImportoC4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PA1_NumSco() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.PA1_NumScoColumn), Me.dt740_009.PA1_NumScoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_009.PA1_NumScoColumn), value, Me.dt740_009.PA1_NumScoColumn.ColumnName)
            End Set
        End Property
        Public Property PA1_Importo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_009.PA1_ImportoColumn), Me.dt740_009.PA1_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_009.PA1_ImportoColumn), value, Me.dt740_009.PA1_ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PA1_Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_009.PA1_ImportoColumn), Me.dt740_009.PA1_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PA1_NumFat() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.PA1_NumFatColumn), Me.dt740_009.PA1_NumFatColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_009.PA1_NumFatColumn), value, Me.dt740_009.PA1_NumFatColumn.ColumnName)
            End Set
        End Property
        Public Property PA1_Fattura() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_009.PA1_FatturaColumn), Me.dt740_009.PA1_FatturaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_009.PA1_FatturaColumn), value, Me.dt740_009.PA1_FatturaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PA1_Fattura(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_009.PA1_FatturaColumn), Me.dt740_009.PA1_FatturaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PA2NumDoc() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.PA2NumDocColumn), Me.dt740_009.PA2NumDocColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_009.PA2NumDocColumn), value, Me.dt740_009.PA2NumDocColumn.ColumnName)
            End Set
        End Property
        Public Property PA3_SoggPorta() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_009.PA3_SoggPortaColumn), Me.dt740_009.PA3_SoggPortaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_009.PA3_SoggPortaColumn), value, Me.dt740_009.PA3_SoggPortaColumn.ColumnName)
            End Set
        End Property
        Public Property PA7_MutuoAcq() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_009.PA7_MutuoAcqColumn), Me.dt740_009.PA7_MutuoAcqColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PA7_MutuoAcq della tabella 740_009", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_009.PA7_MutuoAcqColumn), value, Me.dt740_009.PA7_MutuoAcqColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property PA8() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_009.PA8Column), Me.dt740_009.PA8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_009.PA8Column), value, Me.dt740_009.PA8Column.ColumnName)
            End Set
        End Property
        Public Property PA10() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_009.PA10Column), Me.dt740_009.PA10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_009.PA10Column), value, Me.dt740_009.PA10Column.ColumnName)
            End Set
        End Property
    End Class

End Class
