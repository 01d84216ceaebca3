Partial Public Class ds740_055
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_055Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N29DaCE_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N29DaCE_AccColumn), Me.dt740_055.N29DaCE_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N29DaCE_AccColumn), value, Me.dt740_055.N29DaCE_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N29DaCE_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N29DaCE_AccColumn), Me.dt740_055.N29DaCE_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N29Fig_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N29Fig_AccColumn), Me.dt740_055.N29Fig_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N29Fig_AccColumn), value, Me.dt740_055.N29Fig_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N29Fig_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N29Fig_AccColumn), Me.dt740_055.N29Fig_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N29_Flag_Acc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_055.N29_Flag_AccColumn), Me.dt740_055.N29_Flag_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt740_055.N29_Flag_AccColumn), value, Me.dt740_055.N29_Flag_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Property N29_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N29_AccColumn), Me.dt740_055.N29_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N29_AccColumn), value, Me.dt740_055.N29_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N29_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N29_AccColumn), Me.dt740_055.N29_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32CR_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32CR_AccColumn), Me.dt740_055.N32CR_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32CR_AccColumn), value, Me.dt740_055.N32CR_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32CR_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32CR_AccColumn), Me.dt740_055.N32CR_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32CFC_RF_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32CFC_RF_AccColumn), Me.dt740_055.N32CFC_RF_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32CFC_RF_AccColumn), value, Me.dt740_055.N32CFC_RF_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32CFC_RF_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32CFC_RF_AccColumn), Me.dt740_055.N32CFC_RF_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32CFC_RG_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32CFC_RG_AccColumn), Me.dt740_055.N32CFC_RG_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32CFC_RG_AccColumn), value, Me.dt740_055.N32CFC_RG_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32CFC_RG_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32CFC_RG_AccColumn), Me.dt740_055.N32CFC_RG_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32AltCre_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32AltCre_AccColumn), Me.dt740_055.N32AltCre_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32AltCre_AccColumn), value, Me.dt740_055.N32AltCre_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32AltCre_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32AltCre_AccColumn), Me.dt740_055.N32AltCre_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32_Flag_Acc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_055.N32_Flag_AccColumn), Me.dt740_055.N32_Flag_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt740_055.N32_Flag_AccColumn), value, Me.dt740_055.N32_Flag_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Property N32FondiOrd_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32FondiOrd_AccColumn), Me.dt740_055.N32FondiOrd_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32FondiOrd_AccColumn), value, Me.dt740_055.N32FondiOrd_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32FondiOrd_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32FondiOrd_AccColumn), Me.dt740_055.N32FondiOrd_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32_AccColumn), Me.dt740_055.N32_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32_AccColumn), value, Me.dt740_055.N32_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32_AccColumn), Me.dt740_055.N32_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C4_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C4_AccColumn), Me.dt740_055.N32C4_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C4_AccColumn), value, Me.dt740_055.N32C4_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C4_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C4_AccColumn), Me.dt740_055.N32C4_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C5_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C5_AccColumn), Me.dt740_055.N32C5_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C5_AccColumn), value, Me.dt740_055.N32C5_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C5_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C5_AccColumn), Me.dt740_055.N32C5_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C6_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C6_AccColumn), Me.dt740_055.N32C6_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C6_AccColumn), value, Me.dt740_055.N32C6_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C6_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C6_AccColumn), Me.dt740_055.N32C6_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C7_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C7_AccColumn), Me.dt740_055.N32C7_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C7_AccColumn), value, Me.dt740_055.N32C7_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C7_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C7_AccColumn), Me.dt740_055.N32C7_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C8_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C8_AccColumn), Me.dt740_055.N32C8_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C8_AccColumn), value, Me.dt740_055.N32C8_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C8_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C8_AccColumn), Me.dt740_055.N32C8_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C10_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C10_AccColumn), Me.dt740_055.N32C10_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C10_AccColumn), value, Me.dt740_055.N32C10_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C10_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C10_AccColumn), Me.dt740_055.N32C10_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C11_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C11_AccColumn), Me.dt740_055.N32C11_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C11_AccColumn), value, Me.dt740_055.N32C11_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C11_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C11_AccColumn), Me.dt740_055.N32C11_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C12_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C12_AccColumn), Me.dt740_055.N32C12_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C12_AccColumn), value, Me.dt740_055.N32C12_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C12_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C12_AccColumn), Me.dt740_055.N32C12_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C13_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C13_AccColumn), Me.dt740_055.N32C13_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C13_AccColumn), value, Me.dt740_055.N32C13_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C13_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C13_AccColumn), Me.dt740_055.N32C13_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C14_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C14_AccColumn), Me.dt740_055.N32C14_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C14_AccColumn), value, Me.dt740_055.N32C14_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C14_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C14_AccColumn), Me.dt740_055.N32C14_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C15_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C15_AccColumn), Me.dt740_055.N32C15_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C15_AccColumn), value, Me.dt740_055.N32C15_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C15_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C15_AccColumn), Me.dt740_055.N32C15_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32C16_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C16_AccColumn), Me.dt740_055.N32C16_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_055.N32C16_AccColumn), value, Me.dt740_055.N32C16_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32C16_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N32C16_AccColumn), Me.dt740_055.N32C16_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
