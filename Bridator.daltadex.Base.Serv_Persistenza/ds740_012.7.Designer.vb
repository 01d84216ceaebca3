Option Strict Off
Option Explicit On

Partial Public Class ds740_012
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_012Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property DirCamPrinc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.DirCamPrincColumn), Me.dt740_012.DirCamPrincColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.DirCamPrincColumn), value, Me.dt740_012.DirCamPrincColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.DirCamPrincColumn), Me.dt740_012.DirCamPrincColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DirCamUniLoc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.DirCamUniLocColumn), Me.dt740_012.DirCamUniLocColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.DirCamUniLocColumn), value, Me.dt740_012.DirCamUniLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.DirCamUniLocColumn), Me.dt740_012.DirCamUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DirCamTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.DirCamTotColumn), Me.dt740_012.DirCamTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.DirCamTotColumn), value, Me.dt740_012.DirCamTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.DirCamTotColumn), Me.dt740_012.DirCamTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvaISAE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IvaISAEColumn), Me.dt740_012.IvaISAEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.IvaISAEColumn), value, Me.dt740_012.IvaISAEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaISAE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IvaISAEColumn), Me.dt740_012.IvaISAEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvaISAF() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IvaISAFColumn), Me.dt740_012.IvaISAFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.IvaISAFColumn), value, Me.dt740_012.IvaISAFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaISAF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IvaISAFColumn), Me.dt740_012.IvaISAFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvaISAG() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IvaISAGColumn), Me.dt740_012.IvaISAGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.IvaISAGColumn), value, Me.dt740_012.IvaISAGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaISAG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IvaISAGColumn), Me.dt740_012.IvaISAGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvaISA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IvaISAColumn), Me.dt740_012.IvaISAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.IvaISAColumn), value, Me.dt740_012.IvaISAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaISA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IvaISAColumn), Me.dt740_012.IvaISAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SostQ29() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ29Column), Me.dt740_012.SostQ29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.SostQ29Column), value, Me.dt740_012.SostQ29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SostQ29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ29Column), Me.dt740_012.SostQ29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SostQ49_Sal() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ49_SalColumn), Me.dt740_012.SostQ49_SalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.SostQ49_SalColumn), value, Me.dt740_012.SostQ49_SalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SostQ49_Sal(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ49_SalColumn), Me.dt740_012.SostQ49_SalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SostQ98() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ98Column), Me.dt740_012.SostQ98Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.SostQ98Column), value, Me.dt740_012.SostQ98Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SostQ98(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ98Column), Me.dt740_012.SostQ98Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DataSostQ98() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_012.DataSostQ98Column), Me.dt740_012.DataSostQ98Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_012.DataSostQ98Column), value, Me.dt740_012.DataSostQ98Column.ColumnName)
            End Set
        End Property

        Public Property SostQ49_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ49_IAccColumn), Me.dt740_012.SostQ49_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.SostQ49_IAccColumn), value, Me.dt740_012.SostQ49_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SostQ49_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.SostQ49_IAccColumn), Me.dt740_012.SostQ49_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IAccContrMin() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IAccContrMinColumn), Me.dt740_012.IAccContrMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.IAccContrMinColumn), value, Me.dt740_012.IAccContrMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IAccContrMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IAccContrMinColumn), Me.dt740_012.IAccContrMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpGiovaniAgricM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpGiovaniAgricMColumn), Me.dt740_012.ImpGiovaniAgricMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpGiovaniAgricMColumn), value, Me.dt740_012.ImpGiovaniAgricMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpGiovaniAgricM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpGiovaniAgricMColumn), Me.dt740_012.ImpGiovaniAgricMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost21_Q14_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost21_Q14_5Column), Me.dt740_012.ImpSost21_Q14_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpSost21_Q14_5Column), value, Me.dt740_012.ImpSost21_Q14_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost21_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost21_Q14_5Column), Me.dt740_012.ImpSost21_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost21_TR5_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost21_TR5_5Column), Me.dt740_012.ImpSost21_TR5_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpSost21_TR5_5Column), value, Me.dt740_012.ImpSost21_TR5_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost21_TR5_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost21_TR5_5Column), Me.dt740_012.ImpSost21_TR5_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost22_Q14_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost22_Q14_4Column), Me.dt740_012.ImpSost22_Q14_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpSost22_Q14_4Column), value, Me.dt740_012.ImpSost22_Q14_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost22_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost22_Q14_4Column), Me.dt740_012.ImpSost22_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost22_TR5_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost22_TR5_4Column), Me.dt740_012.ImpSost22_TR5_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpSost22_TR5_4Column), value, Me.dt740_012.ImpSost22_TR5_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost22_TR5_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost22_TR5_4Column), Me.dt740_012.ImpSost22_TR5_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost23_TR5_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_TR5_3Column), Me.dt740_012.ImpSost23_TR5_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpSost23_TR5_3Column), value, Me.dt740_012.ImpSost23_TR5_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost23_TR5_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_TR5_3Column), Me.dt740_012.ImpSost23_TR5_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost23_Q92_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q92_3Column), Me.dt740_012.ImpSost23_Q92_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpSost23_Q92_3Column), value, Me.dt740_012.ImpSost23_Q92_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost23_Q92_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q92_3Column), Me.dt740_012.ImpSost23_Q92_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost23_Q92_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q92_5Column), Me.dt740_012.ImpSost23_Q92_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpSost23_Q92_5Column), value, Me.dt740_012.ImpSost23_Q92_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost23_Q92_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q92_5Column), Me.dt740_012.ImpSost23_Q92_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost23_Q93_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q93_3Column), Me.dt740_012.ImpSost23_Q93_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_012.ImpSost23_Q93_3Column), value, Me.dt740_012.ImpSost23_Q93_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost23_Q93_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.ImpSost23_Q93_3Column), Me.dt740_012.ImpSost23_Q93_3Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
