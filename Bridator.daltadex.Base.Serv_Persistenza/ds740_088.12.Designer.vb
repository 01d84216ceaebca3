Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumS_LM_RS23() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_LM_RS23Column), Me.dt740_088.NumS_LM_RS23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_LM_RS23Column), value, Me.dt740_088.NumS_LM_RS23Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_LM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_LMColumn), Me.dt740_088.NumS_LMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_LMColumn), value, Me.dt740_088.NumS_LMColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_LM_ObbInfo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_LM_ObbInfoColumn), Me.dt740_088.NumS_LM_ObbInfoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_LM_ObbInfoColumn), value, Me.dt740_088.NumS_LM_ObbInfoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_D_Perd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_D_PerdColumn), Me.dt740_088.NumS_D_PerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_D_PerdColumn), value, Me.dt740_088.NumS_D_PerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_E_Perd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_E_PerdColumn), Me.dt740_088.NumS_E_PerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_E_PerdColumn), value, Me.dt740_088.NumS_E_PerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F_Perd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_F_PerdColumn), Me.dt740_088.NumS_F_PerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_F_PerdColumn), value, Me.dt740_088.NumS_F_PerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_Perd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_G_PerdColumn), Me.dt740_088.NumS_G_PerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_G_PerdColumn), value, Me.dt740_088.NumS_G_PerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_H_Perd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_H_PerdColumn), Me.dt740_088.NumS_H_PerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_H_PerdColumn), value, Me.dt740_088.NumS_H_PerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_LM_Perd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_LM_PerdColumn), Me.dt740_088.NumS_LM_PerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_LM_PerdColumn), value, Me.dt740_088.NumS_LM_PerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_E_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_E_QuaColumn), Me.dt740_088.NumS_E_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_E_QuaColumn), value, Me.dt740_088.NumS_E_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_F_QuaColumn), Me.dt740_088.NumS_F_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_F_QuaColumn), value, Me.dt740_088.NumS_F_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_G_QuaColumn), Me.dt740_088.NumS_G_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_G_QuaColumn), value, Me.dt740_088.NumS_G_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_LM_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_LM_QuaColumn), Me.dt740_088.NumS_LM_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_LM_QuaColumn), value, Me.dt740_088.NumS_LM_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F_Tras() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_F_TrasColumn), Me.dt740_088.NumS_F_TrasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_F_TrasColumn), value, Me.dt740_088.NumS_F_TrasColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_Trasp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_G_TraspColumn), Me.dt740_088.NumS_G_TraspColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_G_TraspColumn), value, Me.dt740_088.NumS_G_TraspColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_D_Agr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_D_AgrColumn), Me.dt740_088.NumS_D_AgrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_D_AgrColumn), value, Me.dt740_088.NumS_D_AgrColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F_Agr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_F_AgrColumn), Me.dt740_088.NumS_F_AgrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_F_AgrColumn), value, Me.dt740_088.NumS_F_AgrColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_Agr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_G_AgrColumn), Me.dt740_088.NumS_G_AgrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_G_AgrColumn), value, Me.dt740_088.NumS_G_AgrColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_LM_Agr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_LM_AgrColumn), Me.dt740_088.NumS_LM_AgrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_LM_AgrColumn), value, Me.dt740_088.NumS_LM_AgrColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_ImpAgr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_ImpAgrColumn), Me.dt740_088.NumS_ImpAgrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_ImpAgrColumn), value, Me.dt740_088.NumS_ImpAgrColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiS33() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS33Column), Me.dt740_088.NumS_RighiS33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_RighiS33Column), value, Me.dt740_088.NumS_RighiS33Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiS37() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS37Column), Me.dt740_088.NumS_RighiS37Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_RighiS37Column), value, Me.dt740_088.NumS_RighiS37Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiS280() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS280Column), Me.dt740_088.NumS_RighiS280Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_RighiS280Column), value, Me.dt740_088.NumS_RighiS280Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiS401() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS401Column), Me.dt740_088.NumS_RighiS401Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_RighiS401Column), value, Me.dt740_088.NumS_RighiS401Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiS402() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS402Column), Me.dt740_088.NumS_RighiS402Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_RighiS402Column), value, Me.dt740_088.NumS_RighiS402Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiRAI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiRAIColumn), Me.dt740_088.NumS_RighiRAIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_RighiRAIColumn), value, Me.dt740_088.NumS_RighiRAIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiObbInfo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiObbInfoColumn), Me.dt740_088.NumS_RighiObbInfoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_RighiObbInfoColumn), value, Me.dt740_088.NumS_RighiObbInfoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_E_RS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_E_RSColumn), Me.dt740_088.NumS_E_RSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_E_RSColumn), value, Me.dt740_088.NumS_E_RSColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F_RS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_F_RSColumn), Me.dt740_088.NumS_F_RSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_F_RSColumn), value, Me.dt740_088.NumS_F_RSColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_RS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_G_RSColumn), Me.dt740_088.NumS_G_RSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_G_RSColumn), value, Me.dt740_088.NumS_G_RSColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F_CFC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_F_CFCColumn), Me.dt740_088.NumS_F_CFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_F_CFCColumn), value, Me.dt740_088.NumS_F_CFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_CFC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_G_CFCColumn), Me.dt740_088.NumS_G_CFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_G_CFCColumn), value, Me.dt740_088.NumS_G_CFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_LM_CFC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_LM_CFCColumn), Me.dt740_088.NumS_LM_CFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_LM_CFCColumn), value, Me.dt740_088.NumS_LM_CFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumT() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumTColumn), Me.dt740_088.NumTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumTColumn), value, Me.dt740_088.NumTColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumTSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumTSezIIIColumn), Me.dt740_088.NumTSezIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumTSezIIIColumn), value, Me.dt740_088.NumTSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumUColumn), Me.dt740_088.NumUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumUColumn), value, Me.dt740_088.NumUColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
