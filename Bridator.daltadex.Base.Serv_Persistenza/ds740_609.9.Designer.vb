Option Strict Off
Option Explicit On

Partial Public Class ds740_609
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_609Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property P71Giorni3() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71Giorni3Column), Me.dt740_609.P71Giorni3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71Giorni3Column), value, Me.dt740_609.P71Giorni3Column.ColumnName)
            End Set
        End Property
        Public Property P71GiorniCalc3() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71GiorniCalc3Column), Me.dt740_609.P71GiorniCalc3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71GiorniCalc3Column), value, Me.dt740_609.P71GiorniCalc3Column.ColumnName)
            End Set
        End Property
        Public Property P71Perc3() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71Perc3Column), Me.dt740_609.P71Perc3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P71Perc3Column), value, Me.dt740_609.P71Perc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Perc3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71Perc3Column), Me.dt740_609.P71Perc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71PercCalc3() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71PercCalc3Column), Me.dt740_609.P71PercCalc3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P71PercCalc3Column), value, Me.dt740_609.P71PercCalc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71PercCalc3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71PercCalc3Column), Me.dt740_609.P71PercCalc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71Canone3() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_609.P71Canone3Column), Me.dt740_609.P71Canone3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_609.P71Canone3Column), value, Me.dt740_609.P71Canone3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Canone3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_609.P71Canone3Column), Me.dt740_609.P71Canone3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71Tipologia4() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71Tipologia4Column), Me.dt740_609.P71Tipologia4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia4 della tabella 740_609", value.ToString))
                    Return
                End If
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71Tipologia4Column), value, Me.dt740_609.P71Tipologia4Column.ColumnName)
            End Set
        End Property
        Public Property P71Giorni4() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71Giorni4Column), Me.dt740_609.P71Giorni4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71Giorni4Column), value, Me.dt740_609.P71Giorni4Column.ColumnName)
            End Set
        End Property
        Public Property P71GiorniCalc4() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71GiorniCalc4Column), Me.dt740_609.P71GiorniCalc4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71GiorniCalc4Column), value, Me.dt740_609.P71GiorniCalc4Column.ColumnName)
            End Set
        End Property
        Public Property P71Perc4() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71Perc4Column), Me.dt740_609.P71Perc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P71Perc4Column), value, Me.dt740_609.P71Perc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Perc4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71Perc4Column), Me.dt740_609.P71Perc4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71PercCalc4() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71PercCalc4Column), Me.dt740_609.P71PercCalc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P71PercCalc4Column), value, Me.dt740_609.P71PercCalc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71PercCalc4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71PercCalc4Column), Me.dt740_609.P71PercCalc4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71Canone4() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_609.P71Canone4Column), Me.dt740_609.P71Canone4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_609.P71Canone4Column), value, Me.dt740_609.P71Canone4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Canone4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_609.P71Canone4Column), Me.dt740_609.P71Canone4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71Tipologia5() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71Tipologia5Column), Me.dt740_609.P71Tipologia5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia5 della tabella 740_609", value.ToString))
                    Return
                End If
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71Tipologia5Column), value, Me.dt740_609.P71Tipologia5Column.ColumnName)
            End Set
        End Property
        Public Property P71Giorni5() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71Giorni5Column), Me.dt740_609.P71Giorni5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71Giorni5Column), value, Me.dt740_609.P71Giorni5Column.ColumnName)
            End Set
        End Property
        Public Property P71GiorniCalc5() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71GiorniCalc5Column), Me.dt740_609.P71GiorniCalc5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71GiorniCalc5Column), value, Me.dt740_609.P71GiorniCalc5Column.ColumnName)
            End Set
        End Property
        Public Property P71Perc5() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71Perc5Column), Me.dt740_609.P71Perc5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P71Perc5Column), value, Me.dt740_609.P71Perc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Perc5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71Perc5Column), Me.dt740_609.P71Perc5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71PercCalc5() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71PercCalc5Column), Me.dt740_609.P71PercCalc5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P71PercCalc5Column), value, Me.dt740_609.P71PercCalc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71PercCalc5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71PercCalc5Column), Me.dt740_609.P71PercCalc5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71Canone5() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_609.P71Canone5Column), Me.dt740_609.P71Canone5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_609.P71Canone5Column), value, Me.dt740_609.P71Canone5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Canone5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_609.P71Canone5Column), Me.dt740_609.P71Canone5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71Tipologia6() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71Tipologia6Column), Me.dt740_609.P71Tipologia6Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia6 della tabella 740_609", value.ToString))
                    Return
                End If
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71Tipologia6Column), value, Me.dt740_609.P71Tipologia6Column.ColumnName)
            End Set
        End Property
        Public Property P71Giorni6() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71Giorni6Column), Me.dt740_609.P71Giorni6Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71Giorni6Column), value, Me.dt740_609.P71Giorni6Column.ColumnName)
            End Set
        End Property
        Public Property P71GiorniCalc6() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P71GiorniCalc6Column), Me.dt740_609.P71GiorniCalc6Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P71GiorniCalc6Column), value, Me.dt740_609.P71GiorniCalc6Column.ColumnName)
            End Set
        End Property
        Public Property P71Perc6() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71Perc6Column), Me.dt740_609.P71Perc6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P71Perc6Column), value, Me.dt740_609.P71Perc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Perc6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71Perc6Column), Me.dt740_609.P71Perc6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71PercCalc6() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71PercCalc6Column), Me.dt740_609.P71PercCalc6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P71PercCalc6Column), value, Me.dt740_609.P71PercCalc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71PercCalc6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P71PercCalc6Column), Me.dt740_609.P71PercCalc6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P71Canone6() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_609.P71Canone6Column), Me.dt740_609.P71Canone6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_609.P71Canone6Column), value, Me.dt740_609.P71Canone6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P71Canone6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_609.P71Canone6Column), Me.dt740_609.P71Canone6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumIns_P71() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.NumIns_P71Column), Me.dt740_609.NumIns_P71Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.NumIns_P71Column), value, Me.dt740_609.NumIns_P71Column.ColumnName)
            End Set
        End Property
        Public Property P72Giorni1() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P72Giorni1Column), Me.dt740_609.P72Giorni1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P72Giorni1Column), value, Me.dt740_609.P72Giorni1Column.ColumnName)
            End Set
        End Property
        Public Property P72Giorni2() As Short
            Get
                Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_609.P72Giorni2Column), Me.dt740_609.P72Giorni2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_609.P72Giorni2Column), value, Me.dt740_609.P72Giorni2Column.ColumnName)
            End Set
        End Property
        Public Property P72Perc() As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P72PercColumn), Me.dt740_609.P72PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_609.P72PercColumn), value, Me.dt740_609.P72PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P72Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of Object)(Me.Item(Me.dt740_609.P72PercColumn), Me.dt740_609.P72PercColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
