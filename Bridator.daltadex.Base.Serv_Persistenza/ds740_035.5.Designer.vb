Partial Public Class ds740_035
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_035Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S8_3_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.S8_3_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.S8_3_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property S8_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S8_3_IresColumn),Me.dt740_035.S8_3_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property PerdIllAut_3_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.PerdIllAut_3_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.PerdIllAut_3_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property PerdIllAut_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdIllAut_3_IresColumn),Me.dt740_035.PerdIllAut_3_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property S8Ill_3_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.S8Ill_3_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.S8Ill_3_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property S8Ill_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S8Ill_3_IresColumn),Me.dt740_035.S8Ill_3_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property TotPerdAut_3_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.TotPerdAut_3_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.TotPerdAut_3_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property TotPerdAut_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.TotPerdAut_3_IresColumn),Me.dt740_035.TotPerdAut_3_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property LMAut_4_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.LMAut_4_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.LMAut_4_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property LMAut_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LMAut_4_IresColumn),Me.dt740_035.LMAut_4_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property S8_4_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.S8_4_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.S8_4_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property S8_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S8_4_IresColumn),Me.dt740_035.S8_4_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property PerdIllAut_4_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.PerdIllAut_4_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.PerdIllAut_4_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property PerdIllAut_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdIllAut_4_IresColumn),Me.dt740_035.PerdIllAut_4_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property S8Ill_4_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.S8Ill_4_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.S8Ill_4_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property S8Ill_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S8Ill_4_IresColumn),Me.dt740_035.S8Ill_4_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property TotPerdAut_4_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.TotPerdAut_4_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.TotPerdAut_4_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property TotPerdAut_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.TotPerdAut_4_IresColumn),Me.dt740_035.TotPerdAut_4_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property PerdPartRH_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.PerdPartRH_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.PerdPartRH_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property PerdPartRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdPartRH_IresColumn),Me.dt740_035.PerdPartRH_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property ReddLM_Impr_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddLM_Impr_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.ReddLM_Impr_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property ReddLM_Impr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddLM_Impr_IresColumn),Me.dt740_035.ReddLM_Impr_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property ReddLM36_Impr_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddLM36_Impr_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.ReddLM36_Impr_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property ReddLM36_Impr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddLM36_Impr_IresColumn),Me.dt740_035.ReddLM36_Impr_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property ReddRF_Impr_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddRF_Impr_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.ReddRF_Impr_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property ReddRF_Impr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRF_Impr_IresColumn),Me.dt740_035.ReddRF_Impr_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property ReddRH_Impr_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddRH_Impr_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.ReddRH_Impr_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property ReddRH_Impr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRH_Impr_IresColumn),Me.dt740_035.ReddRH_Impr_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property ReddRD_Impr_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddRD_Impr_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.ReddRD_Impr_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property ReddRD_Impr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRD_Impr_IresColumn),Me.dt740_035.ReddRD_Impr_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property
        
        Public Property ReddRG_Impr_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddRG_Impr_IresColumn),Long)
            End Get
            Set
                Me(Me.dt740_035.ReddRG_Impr_IresColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property ReddRG_Impr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRG_Impr_IresColumn),Me.dt740_035.ReddRG_Impr_IresColumn.ColumnName,bolNegative) 
            End Get
        End Property

        Public Property ReddParMin_RF_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddParMin_RF_IresColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt740_035.ReddParMin_RF_IresColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddParMin_RF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RF_IresColumn), Me.dt740_035.ReddParMin_RF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddParMin_RH_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddParMin_RH_IresColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt740_035.ReddParMin_RH_IresColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddParMin_RH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RH_IresColumn), Me.dt740_035.ReddParMin_RH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddParMin_RG_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.ReddParMin_RG_IresColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt740_035.ReddParMin_RG_IresColumn) = value
            End Set
        End Property

        Public ReadOnly Property ReddParMin_RG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RG_IresColumn), Me.dt740_035.ReddParMin_RG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F_1_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.F_1_IresColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt740_035.F_1_IresColumn) = value
            End Set
        End Property

        Public ReadOnly Property F_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.F_1_IresColumn), Me.dt740_035.F_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G_1_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.G_1_IresColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt740_035.G_1_IresColumn) = value
            End Set
        End Property

        Public ReadOnly Property G_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.G_1_IresColumn), Me.dt740_035.G_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property HContOrd_1_Ires() As Long
            Get
                Return CType(Me(Me.dt740_035.HContOrd_1_IresColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt740_035.HContOrd_1_IresColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
