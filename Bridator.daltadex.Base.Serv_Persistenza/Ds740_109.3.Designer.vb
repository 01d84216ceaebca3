Option Strict Off
Option Explicit On

Partial Public Class ds740_109
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_109Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_109 As _740_109DataTable

        Public Property T33c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T33c1Column), Me.dt740_109.T33c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T33c1Column), Value, Me.dt740_109.T33c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T33c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T33c1Column), Me.dt740_109.T33c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T33c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T33c2Column), Me.dt740_109.T33c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T33c2Column), Value, Me.dt740_109.T33c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T33c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T33c2Column), Me.dt740_109.T33c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T34Calc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_109.T34CalcColumn), Me.dt740_109.T34CalcColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_109.T34CalcColumn), Value, Me.dt740_109.T34CalcColumn.ColumnName)
            End Set
        End Property

        Public Property T34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T34Column), Me.dt740_109.T34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T34Column), Value, Me.dt740_109.T34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T34Column), Me.dt740_109.T34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T35Column), Me.dt740_109.T35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T35Column), Value, Me.dt740_109.T35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T35Column), Me.dt740_109.T35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T41c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T41c1Column), Me.dt740_109.T41c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T41c1Column), Value, Me.dt740_109.T41c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T41c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T41c1Column), Me.dt740_109.T41c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T41c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T41c2Column), Me.dt740_109.T41c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T41c2Column), Value, Me.dt740_109.T41c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T41c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T41c2Column), Me.dt740_109.T41c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T41Ac1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T41Ac1Column), Me.dt740_109.T41Ac1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T41Ac1Column), Value, Me.dt740_109.T41Ac1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T41Ac1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T41Ac1Column), Me.dt740_109.T41Ac1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T41Ac2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T41Ac2Column), Me.dt740_109.T41Ac2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T41Ac2Column), Value, Me.dt740_109.T41Ac2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T41Ac2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T41Ac2Column), Me.dt740_109.T41Ac2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T42c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T42c1Column), Me.dt740_109.T42c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T42c1Column), Value, Me.dt740_109.T42c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T42c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T42c1Column), Me.dt740_109.T42c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T42c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T42c2Column), Me.dt740_109.T42c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T42c2Column), Value, Me.dt740_109.T42c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T42c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T42c2Column), Me.dt740_109.T42c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T42TotCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T42TotCorrColumn), Me.dt740_109.T42TotCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T42TotCorrColumn), Value, Me.dt740_109.T42TotCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T42TotCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T42TotCorrColumn), Me.dt740_109.T42TotCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T42TotPlus() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T42TotPlusColumn), Me.dt740_109.T42TotPlusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T42TotPlusColumn), Value, Me.dt740_109.T42TotPlusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T42TotPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T42TotPlusColumn), Me.dt740_109.T42TotPlusColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModT42() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_109.NumModT42Column), Me.dt740_109.NumModT42Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_109.NumModT42Column), Value, Me.dt740_109.NumModT42Column.ColumnName)
            End Set
        End Property

        Public Property T43Calc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_109.T43CalcColumn), Me.dt740_109.T43CalcColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_109.T43CalcColumn), Value, Me.dt740_109.T43CalcColumn.ColumnName)
            End Set
        End Property

        Public Property T43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T43Column), Me.dt740_109.T43Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T43Column), Value, Me.dt740_109.T43Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T43Column), Me.dt740_109.T43Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T44DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T44DiCuiColumn), Me.dt740_109.T44DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T44DiCuiColumn), Value, Me.dt740_109.T44DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T44DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T44DiCuiColumn), Me.dt740_109.T44DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T44Column), Me.dt740_109.T44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T44Column), Value, Me.dt740_109.T44Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T44Column), Me.dt740_109.T44Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T45Column), Me.dt740_109.T45Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T45Column), Value, Me.dt740_109.T45Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T45Column), Me.dt740_109.T45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T51c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T51c1Column), Me.dt740_109.T51c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T51c1Column), Value, Me.dt740_109.T51c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T51c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T51c1Column), Me.dt740_109.T51c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T51c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T51c2Column), Me.dt740_109.T51c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T51c2Column), Value, Me.dt740_109.T51c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T51c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T51c2Column), Me.dt740_109.T51c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T52c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T52c1Column), Me.dt740_109.T52c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T52c1Column), Value, Me.dt740_109.T52c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T52c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T52c1Column), Me.dt740_109.T52c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T52c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T52c2Column), Me.dt740_109.T52c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T52c2Column), Value, Me.dt740_109.T52c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T52c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T52c2Column), Me.dt740_109.T52c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T53c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T53c1Column), Me.dt740_109.T53c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T53c1Column), Value, Me.dt740_109.T53c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T53c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T53c1Column), Me.dt740_109.T53c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T53c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T53c2Column), Me.dt740_109.T53c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_109.T53c2Column), Value, Me.dt740_109.T53c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T53c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T53c2Column), Me.dt740_109.T53c2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
