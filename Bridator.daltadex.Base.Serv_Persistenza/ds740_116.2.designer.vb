Partial Public Class ds740_116
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_116Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_116 As _740_116DataTable
        
        Public ReadOnly Property R9c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c1Column), Me.dt740_116.R9c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c2Column), Me.dt740_116.R9c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R9c2Column), value, Me.dt740_116.R9c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c2Column), Me.dt740_116.R9c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c3Column), Me.dt740_116.R9c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R9c3Column), value, Me.dt740_116.R9c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c3Column), Me.dt740_116.R9c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c4Column), Me.dt740_116.R9c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R9c4Column), value, Me.dt740_116.R9c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c4Column), Me.dt740_116.R9c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9c5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R9c5Column), Me.dt740_116.R9c5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R9c5Column), value, Me.dt740_116.R9c5Column.ColumnName)
            End Set
        End Property
        
        Public Property R9c6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R9c6Column), Me.dt740_116.R9c6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R9c6Column), value, Me.dt740_116.R9c6Column.ColumnName)
            End Set
        End Property
        
        Public Property R9c7() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R9c7Column), Me.dt740_116.R9c7Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R9c7Column), value, Me.dt740_116.R9c7Column.ColumnName)
            End Set
        End Property
        
        Public Property R9c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c8Column), Me.dt740_116.R9c8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R9c8Column), value, Me.dt740_116.R9c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c8Column), Me.dt740_116.R9c8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9c9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c9Column), Me.dt740_116.R9c9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R9c9Column), value, Me.dt740_116.R9c9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R9c9Column), Me.dt740_116.R9c9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R10Column), Me.dt740_116.R10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R10Column), value, Me.dt740_116.R10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R10Column), Me.dt740_116.R10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R11c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R11c1Column), Me.dt740_116.R11c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R11c1Column), value, Me.dt740_116.R11c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R11c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R11c1Column), Me.dt740_116.R11c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R11c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R11c2Column), Me.dt740_116.R11c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R11c2Column), value, Me.dt740_116.R11c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R11c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R11c2Column), Me.dt740_116.R11c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R11c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R11c3Column), Me.dt740_116.R11c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R11c3Column), value, Me.dt740_116.R11c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R11c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R11c3Column), Me.dt740_116.R11c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1RedEffQuota() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R1RedEffQuotaColumn), Me.dt740_116.R1RedEffQuotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R1RedEffQuotaColumn), value, Me.dt740_116.R1RedEffQuotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property R2RedCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2RedCPBColumn), Me.dt740_116.R2RedCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R2RedCPBColumn), value, Me.dt740_116.R2RedCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2RedCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2RedCPBColumn), Me.dt740_116.R2RedCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2RedMistaCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2RedMistaCPBColumn), Me.dt740_116.R2RedMistaCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R2RedMistaCPBColumn), value, Me.dt740_116.R2RedMistaCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2RedMistaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2RedMistaCPBColumn), Me.dt740_116.R2RedMistaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2RedEffettivo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R2RedEffettivoColumn), Me.dt740_116.R2RedEffettivoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R2RedEffettivoColumn), value, Me.dt740_116.R2RedEffettivoColumn.ColumnName)
            End Set
        End Property
        
        Public Property R3RedCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3RedCPBColumn), Me.dt740_116.R3RedCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R3RedCPBColumn), value, Me.dt740_116.R3RedCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R3RedCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3RedCPBColumn), Me.dt740_116.R3RedCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R3RedMistaCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3RedMistaCPBColumn), Me.dt740_116.R3RedMistaCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R3RedMistaCPBColumn), value, Me.dt740_116.R3RedMistaCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R3RedMistaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3RedMistaCPBColumn), Me.dt740_116.R3RedMistaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R3RedEffettivo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3RedEffettivoColumn), Me.dt740_116.R3RedEffettivoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R3RedEffettivoColumn), value, Me.dt740_116.R3RedEffettivoColumn.ColumnName)
            End Set
        End Property
        
        Public Property R5BaseImp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R5BaseImpColumn), Me.dt740_116.R5BaseImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R5BaseImpColumn), value, Me.dt740_116.R5BaseImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property R5RedCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R5RedCPBColumn), Me.dt740_116.R5RedCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R5RedCPBColumn), value, Me.dt740_116.R5RedCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5RedCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R5RedCPBColumn), Me.dt740_116.R5RedCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R5RedEffettivo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R5RedEffettivoColumn), Me.dt740_116.R5RedEffettivoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R5RedEffettivoColumn), value, Me.dt740_116.R5RedEffettivoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5RedEffettivo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R5RedEffettivoColumn), Me.dt740_116.R5RedEffettivoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R5RedMisto() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R5RedMistoColumn), Me.dt740_116.R5RedMistoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R5RedMistoColumn), value, Me.dt740_116.R5RedMistoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5RedMisto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R5RedMistoColumn), Me.dt740_116.R5RedMistoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R12c1Column), Me.dt740_116.R12c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R12c1Column), value, Me.dt740_116.R12c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R12c1Column), Me.dt740_116.R12c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R12c2Column), Me.dt740_116.R12c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R12c2Column), value, Me.dt740_116.R12c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R12c2Column), Me.dt740_116.R12c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R12c3Column), Me.dt740_116.R12c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_116.R12c3Column), value, Me.dt740_116.R12c3Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
