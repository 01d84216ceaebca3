Partial Public Class ds740_097
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_097Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property AnnoI8 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_097.AnnoI8Column), Me.dt740_097.AnnoI8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.AnnoI8Column), value, Me.dt740_097.AnnoI8Column.ColumnName)
            End Set
        End Property
        
        Public Property TotCreCorrL1 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.TotCreCorrL1Column), Me.dt740_097.TotCreCorrL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.TotCreCorrL1Column), value, Me.dt740_097.TotCreCorrL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.TotCreCorrL1Column), Me.dt740_097.TotCreCorrL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagRataITecnL1 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataITecnL1Column), Me.dt740_097.FlagRataITecnL1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataITecnL1Column), value, Me.dt740_097.FlagRataITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public Property RataITecnL1 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataITecnL1Column), Me.dt740_097.RataITecnL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.RataITecnL1Column), value, Me.dt740_097.RataITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataITecnL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataITecnL1Column), Me.dt740_097.RataITecnL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagRataIITecnL1 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIITecnL1Column), Me.dt740_097.FlagRataIITecnL1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIITecnL1Column), value, Me.dt740_097.FlagRataIITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public Property RataIITecnL1 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIITecnL1Column), Me.dt740_097.RataIITecnL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.RataIITecnL1Column), value, Me.dt740_097.RataIITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIITecnL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIITecnL1Column), Me.dt740_097.RataIITecnL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagRataIIITecnL1 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIIITecnL1Column), Me.dt740_097.FlagRataIIITecnL1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIIITecnL1Column), value, Me.dt740_097.FlagRataIIITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public Property RataIIITecnL1 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIIITecnL1Column), Me.dt740_097.RataIIITecnL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.RataIIITecnL1Column), value, Me.dt740_097.RataIIITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIITecnL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIIITecnL1Column), Me.dt740_097.RataIIITecnL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AnnoL1 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_097.AnnoL1Column), Me.dt740_097.AnnoL1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.AnnoL1Column), value, Me.dt740_097.AnnoL1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumRateL3 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.NumRateL3Column), Me.dt740_097.NumRateL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.NumRateL3Column), value, Me.dt740_097.NumRateL3Column.ColumnName)
            End Set
        End Property
        
        Public Property RataIL3 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIL3Column), Me.dt740_097.RataIL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.RataIL3Column), value, Me.dt740_097.RataIL3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIL3Column), Me.dt740_097.RataIL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIIL3 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIIL3Column), Me.dt740_097.RataIIL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.RataIIL3Column), value, Me.dt740_097.RataIIL3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIIL3Column), Me.dt740_097.RataIIL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIIIL3 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIIIL3Column), Me.dt740_097.RataIIIL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.RataIIIL3Column), value, Me.dt740_097.RataIIIL3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIIL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.RataIIIL3Column), Me.dt740_097.RataIIIL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AnnoL3 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_097.AnnoL3Column), Me.dt740_097.AnnoL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.AnnoL3Column), value, Me.dt740_097.AnnoL3Column.ColumnName)
            End Set
        End Property
        
        Public Property U7LMAcc As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.U7LMAccColumn), Me.dt740_097.U7LMAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.U7LMAccColumn), value, Me.dt740_097.U7LMAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U7LMAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.U7LMAccColumn), Me.dt740_097.U7LMAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U7LMSal As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.U7LMSalColumn), Me.dt740_097.U7LMSalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.U7LMSalColumn), value, Me.dt740_097.U7LMSalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U7LMSal(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.U7LMSalColumn), Me.dt740_097.U7LMSalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrasfF24_10 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.TrasfF24_10Column), Me.dt740_097.TrasfF24_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.TrasfF24_10Column), value, Me.dt740_097.TrasfF24_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.TrasfF24_10Column), Me.dt740_097.TrasfF24_10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AnnoM2 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_097.AnnoM2Column), Me.dt740_097.AnnoM2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.AnnoM2Column), value, Me.dt740_097.AnnoM2Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoM4 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_097.AnnoM4Column), Me.dt740_097.AnnoM4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.AnnoM4Column), value, Me.dt740_097.AnnoM4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIH4 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIH4Column), Me.dt740_097.FlagRataIH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIH4Column), value, Me.dt740_097.FlagRataIH4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIIH4 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIIH4Column), Me.dt740_097.FlagRataIIH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIIH4Column), value, Me.dt740_097.FlagRataIIH4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIIIH4 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIIIH4Column), Me.dt740_097.FlagRataIIIH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIIIH4Column), value, Me.dt740_097.FlagRataIIIH4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIVH4 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIVH4Column), Me.dt740_097.FlagRataIVH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIVH4Column), value, Me.dt740_097.FlagRataIVH4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataVH4 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataVH4Column), Me.dt740_097.FlagRataVH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataVH4Column), value, Me.dt740_097.FlagRataVH4Column.ColumnName)
            End Set
        End Property
        
        Public Property TotCreCorrH4 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.TotCreCorrH4Column), Me.dt740_097.TotCreCorrH4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.TotCreCorrH4Column), value, Me.dt740_097.TotCreCorrH4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrH4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.TotCreCorrH4Column), Me.dt740_097.TotCreCorrH4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagRataIL3 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIL3Column), Me.dt740_097.FlagRataIL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIL3Column), value, Me.dt740_097.FlagRataIL3Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIIL3 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIIL3Column), Me.dt740_097.FlagRataIIL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIIL3Column), value, Me.dt740_097.FlagRataIIL3Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIIIL3 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_097.FlagRataIIIL3Column), Me.dt740_097.FlagRataIIIL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.FlagRataIIIL3Column), value, Me.dt740_097.FlagRataIIIL3Column.ColumnName)
            End Set
        End Property
        
        Public Property TotCreCorrL3 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.TotCreCorrL3Column), Me.dt740_097.TotCreCorrL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_097.TotCreCorrL3Column), value, Me.dt740_097.TotCreCorrL3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_097.TotCreCorrL3Column), Me.dt740_097.TotCreCorrL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
