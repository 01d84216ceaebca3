Partial Public Class ds740_097
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_097Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property CreAprH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreAprH3Column), Me.dt740_097.CreAprH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreMagH3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreMagH3Column), Me.dt740_097.CreMagH3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreMagH3Column), Value, Me.dt740_097.CreMagH3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreMagH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreMagH3Column), Me.dt740_097.CreMagH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreGiuH3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreGiuH3Column), Me.dt740_097.CreGiuH3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreGiuH3Column), Value, Me.dt740_097.CreGiuH3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreGiuH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreGiuH3Column), Me.dt740_097.CreGiuH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreLugH3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreLugH3Column), Me.dt740_097.CreLugH3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreLugH3Column), Value, Me.dt740_097.CreLugH3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreLugH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreLugH3Column), Me.dt740_097.CreLugH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreAgoH3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreAgoH3Column), Me.dt740_097.CreAgoH3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreAgoH3Column), Value, Me.dt740_097.CreAgoH3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreAgoH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreAgoH3Column), Me.dt740_097.CreAgoH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreSetH3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreSetH3Column), Me.dt740_097.CreSetH3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreSetH3Column), Value, Me.dt740_097.CreSetH3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreSetH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreSetH3Column), Me.dt740_097.CreSetH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreOttH3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreOttH3Column), Me.dt740_097.CreOttH3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreOttH3Column), Value, Me.dt740_097.CreOttH3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreOttH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreOttH3Column), Me.dt740_097.CreOttH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreNovH3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreNovH3Column), Me.dt740_097.CreNovH3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreNovH3Column), Value, Me.dt740_097.CreNovH3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreNovH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreNovH3Column), Me.dt740_097.CreNovH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreDicH3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreDicH3Column), Me.dt740_097.CreDicH3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreDicH3Column), Value, Me.dt740_097.CreDicH3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreDicH3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.CreDicH3Column), Me.dt740_097.CreDicH3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpDaPDS() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_097.ImpDaPDSColumn), Me.dt740_097.ImpDaPDSColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.ImpDaPDSColumn), Value, Me.dt740_097.ImpDaPDSColumn.ColumnName)
            End Set
        End Property
        
        Public Property AnnoM9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoM9Column), Me.dt740_097.AnnoM9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoM9Column), Value, Me.dt740_097.AnnoM9Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoP8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoP8Column), Me.dt740_097.AnnoP8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoP8Column), Value, Me.dt740_097.AnnoP8Column.ColumnName)
            End Set
        End Property
        
        Public Property CreP8I() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_097.CreP8IColumn), Me.dt740_097.CreP8IColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreP8IColumn), Value, Me.dt740_097.CreP8IColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreP8I(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_097.CreP8IColumn), Me.dt740_097.CreP8IColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreP8II() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_097.CreP8IIColumn), Me.dt740_097.CreP8IIColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreP8IIColumn), Value, Me.dt740_097.CreP8IIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreP8II(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_097.CreP8IIColumn), Me.dt740_097.CreP8IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreP8III() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_097.CreP8IIIColumn), Me.dt740_097.CreP8IIIColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.CreP8IIIColumn), Value, Me.dt740_097.CreP8IIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreP8III(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_097.CreP8IIIColumn), Me.dt740_097.CreP8IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrasfF24_11() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.TrasfF24_11Column), Me.dt740_097.TrasfF24_11Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.TrasfF24_11Column), Value, Me.dt740_097.TrasfF24_11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_11(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.TrasfF24_11Column), Me.dt740_097.TrasfF24_11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AnnoL7() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoL7Column), Me.dt740_097.AnnoL7Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoL7Column), Value, Me.dt740_097.AnnoL7Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoO4() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoO4Column), Me.dt740_097.AnnoO4Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoO4Column), Value, Me.dt740_097.AnnoO4Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoN3() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoN3Column), Me.dt740_097.AnnoN3Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoN3Column), Value, Me.dt740_097.AnnoN3Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoG8() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoG8Column), Me.dt740_097.AnnoG8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoG8Column), Value, Me.dt740_097.AnnoG8Column.ColumnName)
            End Set
        End Property
        
        Public Property TrimSolRif23() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_097.TrimSolRif23Column), Me.dt740_097.TrimSolRif23Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.TrimSolRif23Column), Value, Me.dt740_097.TrimSolRif23Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoRicCre23() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoRicCre23Column), Me.dt740_097.AnnoRicCre23Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoRicCre23Column), Value, Me.dt740_097.AnnoRicCre23Column.ColumnName)
            End Set
        End Property
        
        Public Property PerIniUtCredS9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.PerIniUtCredS9Column), Me.dt740_097.PerIniUtCredS9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.PerIniUtCredS9Column), Value, Me.dt740_097.PerIniUtCredS9Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoS9() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoS9Column), Me.dt740_097.AnnoS9Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoS9Column), Value, Me.dt740_097.AnnoS9Column.ColumnName)
            End Set
        End Property
        
        Public Property DiCuiCredT2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.DiCuiCredT2Column), Me.dt740_097.DiCuiCredT2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.DiCuiCredT2Column), Value, Me.dt740_097.DiCuiCredT2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCuiCredT2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.DiCuiCredT2Column), Me.dt740_097.DiCuiCredT2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AnnoT2() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_097.AnnoT2Column), Me.dt740_097.AnnoT2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.AnnoT2Column), Value, Me.dt740_097.AnnoT2Column.ColumnName)
            End Set
        End Property
        
        Public Property TotCreCorrC4() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.TotCreCorrC4Column), Me.dt740_097.TotCreCorrC4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.TotCreCorrC4Column), Value, Me.dt740_097.TotCreCorrC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrC4(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.TotCreCorrC4Column), Me.dt740_097.TotCreCorrC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrasfF24_12() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.TrasfF24_12Column), Me.dt740_097.TrasfF24_12Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_097.TrasfF24_12Column), Value, Me.dt740_097.TrasfF24_12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_12(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_097.TrasfF24_12Column), Me.dt740_097.TrasfF24_12Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
