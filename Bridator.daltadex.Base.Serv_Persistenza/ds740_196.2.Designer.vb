Option Strict Off
Option Explicit On

Partial Public Class ds740_196
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_196Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_196 As _740_196DataTable
        
        Public Property P8BAli As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P8BAliColumn), Me.dt740_196.P8BAliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P8BAliColumn), value, Me.dt740_196.P8BAliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8BAli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P8BAliColumn), Me.dt740_196.P8BAliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8B_Calc As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P8B_CalcColumn), Me.dt740_196.P8B_CalcColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P8B_CalcColumn), value, Me.dt740_196.P8B_CalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8B_Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P8B_CalcColumn), Me.dt740_196.P8B_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8_NumIns As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_196.P8_NumInsColumn), Me.dt740_196.P8_NumInsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P8_NumInsColumn), value, Me.dt740_196.P8_NumInsColumn.ColumnName)
            End Set
        End Property
        
        Public Property P9RK As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P9RKColumn), Me.dt740_196.P9RKColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P9RKColumn), value, Me.dt740_196.P9RKColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9RK(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P9RKColumn), Me.dt740_196.P9RKColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcP9 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_196.CalcP9Column), Me.dt740_196.CalcP9Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcP9 della tabella 740_196", value.ToString)) Else Me.SetField(Me(Me.dt740_196.CalcP9Column), value, Me.dt740_196.CalcP9Column.ColumnName)
            End Set
        End Property
        
        Public Property P9IntPagati As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9IntPagatiColumn), Me.dt740_196.P9IntPagatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P9IntPagatiColumn), value, Me.dt740_196.P9IntPagatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9IntPagati(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9IntPagatiColumn), Me.dt740_196.P9IntPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P9CapMuto As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9CapMutoColumn), Me.dt740_196.P9CapMutoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P9CapMutoColumn), value, Me.dt740_196.P9CapMutoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9CapMuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9CapMutoColumn), Me.dt740_196.P9CapMutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P9SpRistr As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9SpRistrColumn), Me.dt740_196.P9SpRistrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P9SpRistrColumn), value, Me.dt740_196.P9SpRistrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9SpRistr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9SpRistrColumn), Me.dt740_196.P9SpRistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P9SpAnniPrec As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9SpAnniPrecColumn), Me.dt740_196.P9SpAnniPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P9SpAnniPrecColumn), value, Me.dt740_196.P9SpAnniPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9SpAnniPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9SpAnniPrecColumn), Me.dt740_196.P9SpAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P9TotInt As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9TotIntColumn), Me.dt740_196.P9TotIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P9TotIntColumn), value, Me.dt740_196.P9TotIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9TotInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9TotIntColumn), Me.dt740_196.P9TotIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P9Oneri As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9OneriColumn), Me.dt740_196.P9OneriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P9OneriColumn), value, Me.dt740_196.P9OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9Oneri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9OneriColumn), Me.dt740_196.P9OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P9Ali As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9AliColumn), Me.dt740_196.P9AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P9AliColumn), value, Me.dt740_196.P9AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P9AliColumn), Me.dt740_196.P9AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10IntPagati As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10IntPagatiColumn), Me.dt740_196.P10IntPagatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10IntPagatiColumn), value, Me.dt740_196.P10IntPagatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10IntPagati(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10IntPagatiColumn), Me.dt740_196.P10IntPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10CapMuto As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10CapMutoColumn), Me.dt740_196.P10CapMutoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10CapMutoColumn), value, Me.dt740_196.P10CapMutoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10CapMuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10CapMutoColumn), Me.dt740_196.P10CapMutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10SpRistr As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10SpRistrColumn), Me.dt740_196.P10SpRistrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10SpRistrColumn), value, Me.dt740_196.P10SpRistrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10SpRistr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10SpRistrColumn), Me.dt740_196.P10SpRistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10SpAnniPrec As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10SpAnniPrecColumn), Me.dt740_196.P10SpAnniPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10SpAnniPrecColumn), value, Me.dt740_196.P10SpAnniPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10SpAnniPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10SpAnniPrecColumn), Me.dt740_196.P10SpAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10CapRimb As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10CapRimbColumn), Me.dt740_196.P10CapRimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10CapRimbColumn), value, Me.dt740_196.P10CapRimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10CapRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10CapRimbColumn), Me.dt740_196.P10CapRimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10CapNewMutuo As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10CapNewMutuoColumn), Me.dt740_196.P10CapNewMutuoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10CapNewMutuoColumn), value, Me.dt740_196.P10CapNewMutuoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10CapNewMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10CapNewMutuoColumn), Me.dt740_196.P10CapNewMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10Oneri As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10OneriColumn), Me.dt740_196.P10OneriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10OneriColumn), value, Me.dt740_196.P10OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10Oneri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10OneriColumn), Me.dt740_196.P10OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcP10 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_196.CalcP10Column), Me.dt740_196.CalcP10Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcP10 della tabella 740_196", value.ToString)) Else Me.SetField(Me(Me.dt740_196.CalcP10Column), value, Me.dt740_196.CalcP10Column.ColumnName)
            End Set
        End Property
        
        Public Property P10TotInt As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10TotIntColumn), Me.dt740_196.P10TotIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10TotIntColumn), value, Me.dt740_196.P10TotIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10TotInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10TotIntColumn), Me.dt740_196.P10TotIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10Ali As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10AliColumn), Me.dt740_196.P10AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10AliColumn), value, Me.dt740_196.P10AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_196.P10AliColumn), Me.dt740_196.P10AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10Calc As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P10CalcColumn), Me.dt740_196.P10CalcColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_196.P10CalcColumn), value, Me.dt740_196.P10CalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_196.P10CalcColumn), Me.dt740_196.P10CalcColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
