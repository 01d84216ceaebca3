Partial Public Class ds740_019
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_019Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property EccIva_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.EccIva_CompColumn), Me.dt740_019.EccIva_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccCotrPre_Trib() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_019.EccCotrPre_TribColumn), Me.dt740_019.EccCotrPre_TribColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.EccCotrPre_TribColumn), value, Me.dt740_019.EccCotrPre_TribColumn.ColumnName)
            End Set
        End Property
        
        Public Property EccCotrPre_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.EccCotrPre_CompColumn), Me.dt740_019.EccCotrPre_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.EccCotrPre_CompColumn), value, Me.dt740_019.EccCotrPre_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccCotrPre_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.EccCotrPre_CompColumn), Me.dt740_019.EccCotrPre_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccT_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.EccT_CompColumn), Me.dt740_019.EccT_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.EccT_CompColumn), value, Me.dt740_019.EccT_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccT_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.EccT_CompColumn), Me.dt740_019.EccT_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Irpef_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_Irpef_CompColumn), Me.dt740_019.I_Irpef_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_Irpef_CompColumn), value, Me.dt740_019.I_Irpef_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Irpef_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_Irpef_CompColumn), Me.dt740_019.I_Irpef_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_AddReg_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_AddReg_CompColumn), Me.dt740_019.I_AddReg_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_AddReg_CompColumn), value, Me.dt740_019.I_AddReg_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_AddReg_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_AddReg_CompColumn), Me.dt740_019.I_AddReg_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_AddCom_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_AddCom_CompColumn), Me.dt740_019.I_AddCom_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_AddCom_CompColumn), value, Me.dt740_019.I_AddCom_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_AddCom_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_AddCom_CompColumn), Me.dt740_019.I_AddCom_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostB11_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_SostB11_CompColumn), Me.dt740_019.I_SostB11_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_SostB11_CompColumn), value, Me.dt740_019.I_SostB11_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostB11_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_SostB11_CompColumn), Me.dt740_019.I_SostB11_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_C_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_C_CompColumn), Me.dt740_019.I_C_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_C_CompColumn), value, Me.dt740_019.I_C_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_C_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_C_CompColumn), Me.dt740_019.I_C_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_CapEstM_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_CapEstM_CompColumn), Me.dt740_019.I_CapEstM_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_CapEstM_CompColumn), value, Me.dt740_019.I_CapEstM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_CapEstM_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_CapEstM_CompColumn), Me.dt740_019.I_CapEstM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_RivalTFRM_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_RivalTFRM_CompColumn), Me.dt740_019.I_RivalTFRM_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_RivalTFRM_CompColumn), value, Me.dt740_019.I_RivalTFRM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_RivalTFRM_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_RivalTFRM_CompColumn), Me.dt740_019.I_RivalTFRM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_AccTasSepM_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_AccTasSepM_CompColumn), Me.dt740_019.I_AccTasSepM_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_AccTasSepM_CompColumn), value, Me.dt740_019.I_AccTasSepM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_AccTasSepM_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_AccTasSepM_CompColumn), Me.dt740_019.I_AccTasSepM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_ImpValFisM_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_ImpValFisM_CompColumn), Me.dt740_019.I_ImpValFisM_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_ImpValFisM_CompColumn), value, Me.dt740_019.I_ImpValFisM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_ImpValFisM_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_ImpValFisM_CompColumn), Me.dt740_019.I_ImpValFisM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_AddBonusM_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_AddBonusM_CompColumn), Me.dt740_019.I_AddBonusM_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_AddBonusM_CompColumn), value, Me.dt740_019.I_AddBonusM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_AddBonusM_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_AddBonusM_CompColumn), Me.dt740_019.I_AddBonusM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_MSez8_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_MSez8_CompColumn), Me.dt740_019.I_MSez8_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_MSez8_CompColumn), value, Me.dt740_019.I_MSez8_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_MSez8_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_MSez8_CompColumn), Me.dt740_019.I_MSez8_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_MSez11_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_MSez11_CompColumn), Me.dt740_019.I_MSez11_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_MSez11_CompColumn), value, Me.dt740_019.I_MSez11_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_MSez11_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_MSez11_CompColumn), Me.dt740_019.I_MSez11_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_ImpNolRM_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_ImpNolRM_CompColumn), Me.dt740_019.I_ImpNolRM_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_ImpNolRM_CompColumn), value, Me.dt740_019.I_ImpNolRM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_ImpNolRM_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_ImpNolRM_CompColumn), Me.dt740_019.I_ImpNolRM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_T_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_T_CompColumn), Me.dt740_019.I_T_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_T_CompColumn), value, Me.dt740_019.I_T_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_T_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_T_CompColumn), Me.dt740_019.I_T_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_RW7_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_RW7_CompColumn), Me.dt740_019.I_RW7_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_RW7_CompColumn), value, Me.dt740_019.I_RW7_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_RW7_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_RW7_CompColumn), Me.dt740_019.I_RW7_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_RW6_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_RW6_CompColumn), Me.dt740_019.I_RW6_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_RW6_CompColumn), value, Me.dt740_019.I_RW6_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_RW6_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_RW6_CompColumn), Me.dt740_019.I_RW6_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_LM_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_LM_CompColumn), Me.dt740_019.I_LM_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_LM_CompColumn), value, Me.dt740_019.I_LM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_LM_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_LM_CompColumn), Me.dt740_019.I_LM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_QSez4_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_QSez4_CompColumn), Me.dt740_019.I_QSez4_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_QSez4_CompColumn), value, Me.dt740_019.I_QSez4_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_QSez4_Comp(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_QSez4_CompColumn), Me.dt740_019.I_QSez4_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_QSez3_Comp() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_019.I_QSez3_CompColumn), Me.dt740_019.I_QSez3_CompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_019.I_QSez3_CompColumn), value, Me.dt740_019.I_QSez3_CompColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
