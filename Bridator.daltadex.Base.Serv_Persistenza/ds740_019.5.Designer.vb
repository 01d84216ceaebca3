Option Strict Off
Option Explicit On

Partial Public Class ds740_019
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_019Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property I_DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.I_DirCamVersSedeColumn), Me.dt740_019.I_DirCamVersSedeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Irpef_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.Irpef_CompColumn), Me.dt740_019.Irpef_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.Irpef_CompColumn), value, Me.dt740_019.Irpef_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Irpef_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.Irpef_CompColumn), Me.dt740_019.Irpef_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AddReg_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.AddReg_CompColumn), Me.dt740_019.AddReg_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.AddReg_CompColumn), value, Me.dt740_019.AddReg_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddReg_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.AddReg_CompColumn), Me.dt740_019.AddReg_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AddCom_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.AddCom_CompColumn), Me.dt740_019.AddCom_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.AddCom_CompColumn), value, Me.dt740_019.AddCom_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddCom_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.AddCom_CompColumn), Me.dt740_019.AddCom_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostB11_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.SostB11_CompColumn), Me.dt740_019.SostB11_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.SostB11_CompColumn), value, Me.dt740_019.SostB11_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostB11_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.SostB11_CompColumn), Me.dt740_019.SostB11_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.C_CompColumn), Me.dt740_019.C_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.C_CompColumn), value, Me.dt740_019.C_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.C_CompColumn), Me.dt740_019.C_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CapEstM_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.CapEstM_CompColumn), Me.dt740_019.CapEstM_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.CapEstM_CompColumn), value, Me.dt740_019.CapEstM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CapEstM_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.CapEstM_CompColumn), Me.dt740_019.CapEstM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RivalTFRM_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.RivalTFRM_CompColumn), Me.dt740_019.RivalTFRM_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.RivalTFRM_CompColumn), value, Me.dt740_019.RivalTFRM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RivalTFRM_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.RivalTFRM_CompColumn), Me.dt740_019.RivalTFRM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccTasSepM_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.AccTasSepM_CompColumn), Me.dt740_019.AccTasSepM_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.AccTasSepM_CompColumn), value, Me.dt740_019.AccTasSepM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccTasSepM_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.AccTasSepM_CompColumn), Me.dt740_019.AccTasSepM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpValFisM_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.ImpValFisM_CompColumn), Me.dt740_019.ImpValFisM_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.ImpValFisM_CompColumn), value, Me.dt740_019.ImpValFisM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpValFisM_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.ImpValFisM_CompColumn), Me.dt740_019.ImpValFisM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AddBonusM_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.AddBonusM_CompColumn), Me.dt740_019.AddBonusM_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.AddBonusM_CompColumn), value, Me.dt740_019.AddBonusM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddBonusM_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.AddBonusM_CompColumn), Me.dt740_019.AddBonusM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MSez8_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.MSez8_CompColumn), Me.dt740_019.MSez8_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.MSez8_CompColumn), value, Me.dt740_019.MSez8_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MSez8_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.MSez8_CompColumn), Me.dt740_019.MSez8_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MSez11_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.MSez11_CompColumn), Me.dt740_019.MSez11_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.MSez11_CompColumn), value, Me.dt740_019.MSez11_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MSez11_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.MSez11_CompColumn), Me.dt740_019.MSez11_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpNolRM_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.ImpNolRM_CompColumn), Me.dt740_019.ImpNolRM_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.ImpNolRM_CompColumn), value, Me.dt740_019.ImpNolRM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpNolRM_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.ImpNolRM_CompColumn), Me.dt740_019.ImpNolRM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.T_CompColumn), Me.dt740_019.T_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.T_CompColumn), value, Me.dt740_019.T_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.T_CompColumn), Me.dt740_019.T_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RW7_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.RW7_CompColumn), Me.dt740_019.RW7_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.RW7_CompColumn), value, Me.dt740_019.RW7_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RW7_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.RW7_CompColumn), Me.dt740_019.RW7_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RW6_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.RW6_CompColumn), Me.dt740_019.RW6_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.RW6_CompColumn), value, Me.dt740_019.RW6_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RW6_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.RW6_CompColumn), Me.dt740_019.RW6_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.LM_CompColumn), Me.dt740_019.LM_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.LM_CompColumn), value, Me.dt740_019.LM_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.LM_CompColumn), Me.dt740_019.LM_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QSez4_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.QSez4_CompColumn), Me.dt740_019.QSez4_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.QSez4_CompColumn), value, Me.dt740_019.QSez4_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QSez4_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.QSez4_CompColumn), Me.dt740_019.QSez4_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QSez3_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.QSez3_CompColumn), Me.dt740_019.QSez3_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.QSez3_CompColumn), value, Me.dt740_019.QSez3_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QSez3_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.QSez3_CompColumn), Me.dt740_019.QSez3_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Etica_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.Etica_CompColumn), Me.dt740_019.Etica_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.Etica_CompColumn), value, Me.dt740_019.Etica_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Etica_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.Etica_CompColumn), Me.dt740_019.Etica_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QSez22_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.QSez22_CompColumn), Me.dt740_019.QSez22_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.QSez22_CompColumn), value, Me.dt740_019.QSez22_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QSez22_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.QSez22_CompColumn), Me.dt740_019.QSez22_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccIva_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_019.EccIva_CompColumn), Me.dt740_019.EccIva_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_019.EccIva_CompColumn), value, Me.dt740_019.EccIva_CompColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
