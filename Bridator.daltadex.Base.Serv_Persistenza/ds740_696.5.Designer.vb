Partial Public Class ds740_696
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_696Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property P10BCapMuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BCapMutoColumn), dt740_696.P10BCapMutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10BSpRistr() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BSpRistrColumn), dt740_696.P10BSpRistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P10BSpRistrColumn), value, dt740_696.P10BSpRistrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BSpRistr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BSpRistrColumn), dt740_696.P10BSpRistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10BSpAnniPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BSpAnniPrecColumn), dt740_696.P10BSpAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P10BSpAnniPrecColumn), value, dt740_696.P10BSpAnniPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BSpAnniPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BSpAnniPrecColumn), dt740_696.P10BSpAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10BCapRimb() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BCapRimbColumn), dt740_696.P10BCapRimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P10BCapRimbColumn), value, dt740_696.P10BCapRimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BCapRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BCapRimbColumn), dt740_696.P10BCapRimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10BCapNewMutuo() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BCapNewMutuoColumn), dt740_696.P10BCapNewMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P10BCapNewMutuoColumn), value, dt740_696.P10BCapNewMutuoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BCapNewMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BCapNewMutuoColumn), dt740_696.P10BCapNewMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10BOneri() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BOneriColumn), dt740_696.P10BOneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P10BOneriColumn), value, dt740_696.P10BOneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BOneri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BOneriColumn), dt740_696.P10BOneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcP10B() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_696.CalcP10BColumn), dt740_696.CalcP10BColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_696.CalcP10BColumn), value, dt740_696.CalcP10BColumn.ColumnName)
            End Set
        End Property
        
        Public Property P10BTotInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BTotIntColumn), dt740_696.P10BTotIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P10BTotIntColumn), value, dt740_696.P10BTotIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BTotInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BTotIntColumn), dt740_696.P10BTotIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10BAli() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BAliColumn), dt740_696.P10BAliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P10BAliColumn), value, dt740_696.P10BAliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BAli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P10BAliColumn), dt740_696.P10BAliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10BCalc() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P10BCalcColumn), dt740_696.P10BCalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_696.P10BCalcColumn), value, dt740_696.P10BCalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P10BCalcColumn), dt740_696.P10BCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10BDet() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P10BDetColumn), dt740_696.P10BDetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_696.P10BDetColumn), value, dt740_696.P10BDetColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10BDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P10BDetColumn), dt740_696.P10BDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10_NumIns() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_696.P10_NumInsColumn), dt740_696.P10_NumInsColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_696.P10_NumInsColumn), value, dt740_696.P10_NumInsColumn.ColumnName)
            End Set
        End Property
        
        Public Property P11RK() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P11RKColumn), dt740_696.P11RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_696.P11RKColumn), value, dt740_696.P11RKColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P11RK(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P11RKColumn), dt740_696.P11RKColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36PremiV() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P36PremiVColumn), dt740_696.P36PremiVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P36PremiVColumn), value, dt740_696.P36PremiVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36PremiV(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P36PremiVColumn), dt740_696.P36PremiVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36ImportoDetr() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P36ImportoDetrColumn), dt740_696.P36ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_696.P36ImportoDetrColumn), value, dt740_696.P36ImportoDetrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36ImportoDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P36ImportoDetrColumn), dt740_696.P36ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P38PremiD() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P38PremiDColumn), dt740_696.P38PremiDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P38PremiDColumn), value, dt740_696.P38PremiDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P38PremiD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P38PremiDColumn), dt740_696.P38PremiDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P38ImportoDetr() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P38ImportoDetrColumn), dt740_696.P38ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_696.P38ImportoDetrColumn), value, dt740_696.P38ImportoDetrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P38ImportoDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P38ImportoDetrColumn), dt740_696.P38ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P39PremiR() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P39PremiRColumn), dt740_696.P39PremiRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P39PremiRColumn), value, dt740_696.P39PremiRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P39PremiR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P39PremiRColumn), dt740_696.P39PremiRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P39ImportoDetr() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P39ImportoDetrColumn), dt740_696.P39ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_696.P39ImportoDetrColumn), value, dt740_696.P39ImportoDetrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P39ImportoDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_696.P39ImportoDetrColumn), dt740_696.P39ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14Spese() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P14SpeseColumn), dt740_696.P14SpeseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P14SpeseColumn), value, dt740_696.P14SpeseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14Spese(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P14SpeseColumn), dt740_696.P14SpeseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14Aliq() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P14AliqColumn), dt740_696.P14AliqColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P14AliqColumn), value, dt740_696.P14AliqColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14Aliq(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P14AliqColumn), dt740_696.P14AliqColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P15Imp1() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P15Imp1Column), dt740_696.P15Imp1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P15Imp1Column), value, dt740_696.P15Imp1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P15Imp1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P15Imp1Column), dt740_696.P15Imp1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P15Perc1() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P15Perc1Column), dt740_696.P15Perc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P15Perc1Column), value, dt740_696.P15Perc1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P15Perc1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P15Perc1Column), dt740_696.P15Perc1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P15Imp2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_696.P15Imp2Column), dt740_696.P15Imp2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_696.P15Imp2Column), value, dt740_696.P15Imp2Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
