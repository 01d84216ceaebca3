Partial Public Class ds740_030
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_030Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_030 As _740_030DataTable
        
        Public Property IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IIAccColumn), Me.dt740_030.IIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.IIAccColumn), value, Me.dt740_030.IIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IIAccColumn), Me.dt740_030.IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IAccF24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IAccF24Column), Me.dt740_030.IAccF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.IAccF24Column), value, Me.dt740_030.IAccF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IAccF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IAccF24Column), Me.dt740_030.IAccF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccF24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IIAccF24Column), Me.dt740_030.IIAccF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.IIAccF24Column), value, Me.dt740_030.IIAccF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IIAccF24Column), Me.dt740_030.IIAccF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N38_CU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.N38_CUColumn), Me.dt740_030.N38_CUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.N38_CUColumn), value, Me.dt740_030.N38_CUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N38_CU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.N38_CUColumn), Me.dt740_030.N38_CUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property V4CodReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_030.V4CodRegColumn), Me.dt740_030.V4CodRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_030.V4CodRegColumn), value, Me.dt740_030.V4CodRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property V4Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.V4EccColumn), Me.dt740_030.V4EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_030.V4EccColumn), value, Me.dt740_030.V4EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property V4Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.V4EccColumn), Me.dt740_030.V4EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property V5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.V5Column), Me.dt740_030.V5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_030.V5Column), value, Me.dt740_030.V5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property V5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.V5Column), Me.dt740_030.V5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property V11DovutoDaPF() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.V11DovutoDaPFColumn), Me.dt740_030.V11DovutoDaPFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.V11DovutoDaPFColumn), value, Me.dt740_030.V11DovutoDaPFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property V11DovutoDaPF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.V11DovutoDaPFColumn), Me.dt740_030.V11DovutoDaPFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property V11VersatodaF24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.V11VersatodaF24Column), Me.dt740_030.V11VersatodaF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.V11VersatodaF24Column), value, Me.dt740_030.V11VersatodaF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property V11VersatodaF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.V11VersatodaF24Column), Me.dt740_030.V11VersatodaF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property V11_CU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.V11_CUColumn), Me.dt740_030.V11_CUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.V11_CUColumn), value, Me.dt740_030.V11_CUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property V11_CU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.V11_CUColumn), Me.dt740_030.V11_CUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property V12CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_030.V12CodComColumn), Me.dt740_030.V12CodComColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_030.V12CodComColumn), value, Me.dt740_030.V12CodComColumn.ColumnName)
            End Set
        End Property
        
        Public Property V12Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.V12EccColumn), Me.dt740_030.V12EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_030.V12EccColumn), value, Me.dt740_030.V12EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property V12Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.V12EccColumn), Me.dt740_030.V12EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property V13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.V13Column), Me.dt740_030.V13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_030.V13Column), value, Me.dt740_030.V13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property V13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.V13Column), Me.dt740_030.V13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LC1_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.LC1_c4Column), Me.dt740_030.LC1_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_030.LC1_c4Column), value, Me.dt740_030.LC1_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LC1_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.LC1_c4Column), Me.dt740_030.LC1_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LC1_c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.LC1_c5Column), Me.dt740_030.LC1_c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_030.LC1_c5Column), value, Me.dt740_030.LC1_c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LC1_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.LC1_c5Column), Me.dt740_030.LC1_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LC1_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_IAccColumn), Me.dt740_030.LC1_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.LC1_IAccColumn), value, Me.dt740_030.LC1_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LC1_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_IAccColumn), Me.dt740_030.LC1_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LC1_IAccF24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_IAccF24Column), Me.dt740_030.LC1_IAccF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.LC1_IAccF24Column), value, Me.dt740_030.LC1_IAccF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LC1_IAccF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_IAccF24Column), Me.dt740_030.LC1_IAccF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LC1_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_IIAccColumn), Me.dt740_030.LC1_IIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.LC1_IIAccColumn), value, Me.dt740_030.LC1_IIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LC1_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_IIAccColumn), Me.dt740_030.LC1_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LC1_IIAccF24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_IIAccF24Column), Me.dt740_030.LC1_IIAccF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.LC1_IIAccF24Column), value, Me.dt740_030.LC1_IIAccF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LC1_IIAccF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_IIAccF24Column), Me.dt740_030.LC1_IIAccF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LC1_CU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_CUColumn), Me.dt740_030.LC1_CUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.LC1_CUColumn), value, Me.dt740_030.LC1_CUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LC1_CU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.LC1_CUColumn), Me.dt740_030.LC1_CUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.LM43Column), Me.dt740_030.LM43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_030.LM43Column), value, Me.dt740_030.LM43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.LM43Column), Me.dt740_030.LM43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.LM44Column), Me.dt740_030.LM44Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_030.LM44Column), value, Me.dt740_030.LM44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_030.LM44Column), Me.dt740_030.LM44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IAcc_LM45() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IAcc_LM45Column), Me.dt740_030.IAcc_LM45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.IAcc_LM45Column), value, Me.dt740_030.IAcc_LM45Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IAcc_LM45(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IAcc_LM45Column), Me.dt740_030.IAcc_LM45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAcc_LM45() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_030.IIAcc_LM45Column), Me.dt740_030.IIAcc_LM45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_030.IIAcc_LM45Column), value, Me.dt740_030.IIAcc_LM45Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
