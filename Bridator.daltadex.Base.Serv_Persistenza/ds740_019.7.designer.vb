Option Strict Off
Option Explicit On

Partial Public Class ds740_019
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_019Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property I_QSez3_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_QSez3_CompColumn), Me.dt740_019.I_QSez3_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Etica_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_Etica_CompColumn), Me.dt740_019.I_Etica_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_Etica_CompColumn), value, Me.dt740_019.I_Etica_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Etica_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_Etica_CompColumn), Me.dt740_019.I_Etica_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_QSez22_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_QSez22_CompColumn), Me.dt740_019.I_QSez22_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_QSez22_CompColumn), value, Me.dt740_019.I_QSez22_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_QSez22_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_QSez22_CompColumn), Me.dt740_019.I_QSez22_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_EccIva_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_EccIva_CompColumn), Me.dt740_019.I_EccIva_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_EccIva_CompColumn), value, Me.dt740_019.I_EccIva_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_EccIva_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_EccIva_CompColumn), Me.dt740_019.I_EccIva_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_EccCotrPre_Trib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_019.I_EccCotrPre_TribColumn), Me.dt740_019.I_EccCotrPre_TribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_EccCotrPre_TribColumn), value, Me.dt740_019.I_EccCotrPre_TribColumn.ColumnName)
            End Set
        End Property
        
        Public Property I_EccCotrPre_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_EccCotrPre_CompColumn), Me.dt740_019.I_EccCotrPre_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_EccCotrPre_CompColumn), value, Me.dt740_019.I_EccCotrPre_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_EccCotrPre_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_EccCotrPre_CompColumn), Me.dt740_019.I_EccCotrPre_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_EccT_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_EccT_CompColumn), Me.dt740_019.I_EccT_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_EccT_CompColumn), value, Me.dt740_019.I_EccT_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_EccT_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_EccT_CompColumn), Me.dt740_019.I_EccT_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM_SezXVII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM_SezXVIIColumn), Me.dt740_019.SostM_SezXVIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.SostM_SezXVIIColumn), value, Me.dt740_019.SostM_SezXVIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM_SezXVII(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM_SezXVIIColumn), Me.dt740_019.SostM_SezXVIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM_SezXVII_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM_SezXVII_IAccColumn), Me.dt740_019.SostM_SezXVII_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.SostM_SezXVII_IAccColumn), value, Me.dt740_019.SostM_SezXVII_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM_SezXVII_IAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM_SezXVII_IAccColumn), Me.dt740_019.SostM_SezXVII_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM_SezXVIII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM_SezXVIIIColumn), Me.dt740_019.SostM_SezXVIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.SostM_SezXVIIIColumn), value, Me.dt740_019.SostM_SezXVIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM_SezXVIII(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM_SezXVIIIColumn), Me.dt740_019.SostM_SezXVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM_SezXVII_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM_SezXVII_IIAccColumn), Me.dt740_019.SostM_SezXVII_IIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.SostM_SezXVII_IIAccColumn), value, Me.dt740_019.SostM_SezXVII_IIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM_SezXVII_IIAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM_SezXVII_IIAccColumn), Me.dt740_019.SostM_SezXVII_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MSez17_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.MSez17_CompColumn), Me.dt740_019.MSez17_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.MSez17_CompColumn), value, Me.dt740_019.MSez17_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MSez17_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.MSez17_CompColumn), Me.dt740_019.MSez17_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostM_SezXVII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM_SezXVIIColumn), Me.dt740_019.I_SostM_SezXVIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostM_SezXVIIColumn), value, Me.dt740_019.I_SostM_SezXVIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostM_SezXVII(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM_SezXVIIColumn), Me.dt740_019.I_SostM_SezXVIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostM_SezXVII_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM_SezXVII_IAccColumn), Me.dt740_019.I_SostM_SezXVII_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostM_SezXVII_IAccColumn), value, Me.dt740_019.I_SostM_SezXVII_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostM_SezXVII_IAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM_SezXVII_IAccColumn), Me.dt740_019.I_SostM_SezXVII_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostM_SezXVIII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM_SezXVIIIColumn), Me.dt740_019.I_SostM_SezXVIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostM_SezXVIIIColumn), value, Me.dt740_019.I_SostM_SezXVIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostM_SezXVIII(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM_SezXVIIIColumn), Me.dt740_019.I_SostM_SezXVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostM_SezXVII_IIAc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM_SezXVII_IIAcColumn), Me.dt740_019.I_SostM_SezXVII_IIAcColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostM_SezXVII_IIAcColumn), value, Me.dt740_019.I_SostM_SezXVII_IIAcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostM_SezXVII_IIAc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM_SezXVII_IIAcColumn), Me.dt740_019.I_SostM_SezXVII_IIAcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_MSez17_Comp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_MSez17_CompColumn), Me.dt740_019.I_MSez17_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_MSez17_CompColumn), value, Me.dt740_019.I_MSez17_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_MSez17_Comp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_MSez17_CompColumn), Me.dt740_019.I_MSez17_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostT105_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT105_2Column), Me.dt740_019.SostT105_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.SostT105_2Column), value, Me.dt740_019.SostT105_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostT105_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT105_2Column), Me.dt740_019.SostT105_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostT105_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostT105_2Column), Me.dt740_019.I_SostT105_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostT105_2Column), value, Me.dt740_019.I_SostT105_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostT105_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostT105_2Column), Me.dt740_019.I_SostT105_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostMX_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostMX_NovColumn), Me.dt740_019.SostMX_NovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.SostMX_NovColumn), value, Me.dt740_019.SostMX_NovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostMX_Nov(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostMX_NovColumn), Me.dt740_019.SostMX_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostMX_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostMX_NovColumn), Me.dt740_019.I_SostMX_NovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostMX_NovColumn), value, Me.dt740_019.I_SostMX_NovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostMX_Nov(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostMX_NovColumn), Me.dt740_019.I_SostMX_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostRC16() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostRC16Column), Me.dt740_019.SostRC16Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.SostRC16Column), value, Me.dt740_019.SostRC16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostRC16(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostRC16Column), Me.dt740_019.SostRC16Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
