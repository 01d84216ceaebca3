Partial Public Class ds740_019
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_019Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property I_SostM16() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostM16Column), Me.dt740_019.I_SostM16Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostM16Column), value, Me.dt740_019.I_SostM16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostM16(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostM16Column), Me.dt740_019.I_SostM16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostM18() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostM18Column), Me.dt740_019.I_SostM18Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostM18Column), value, Me.dt740_019.I_SostM18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostM18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostM18Column), Me.dt740_019.I_SostM18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostM24() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostM24Column), Me.dt740_019.I_SostM24Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostM24Column), value, Me.dt740_019.I_SostM24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostM24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostM24Column), Me.dt740_019.I_SostM24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostM25() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostM25Column), Me.dt740_019.I_SostM25Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostM25Column), value, Me.dt740_019.I_SostM25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostM25(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostM25Column), Me.dt740_019.I_SostM25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostT10() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostT10Column), Me.dt740_019.I_SostT10Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostT10Column), value, Me.dt740_019.I_SostT10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostT10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostT10Column), Me.dt740_019.I_SostT10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostT29() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostT29Column), Me.dt740_019.I_SostT29Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostT29Column), value, Me.dt740_019.I_SostT29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostT29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostT29Column), Me.dt740_019.I_SostT29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostQ5() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostQ5Column), Me.dt740_019.I_SostQ5Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostQ5Column), value, Me.dt740_019.I_SostQ5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostQ5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostQ5Column), Me.dt740_019.I_SostQ5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostQ14() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostQ14Column), Me.dt740_019.I_SostQ14Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostQ14Column), value, Me.dt740_019.I_SostQ14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostQ14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostQ14Column), Me.dt740_019.I_SostQ14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostQ19() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostQ19Column), Me.dt740_019.I_SostQ19Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostQ19Column), value, Me.dt740_019.I_SostQ19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostQ19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostQ19Column), Me.dt740_019.I_SostQ19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_PlusvTR5() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_PlusvTR5Column), Me.dt740_019.I_PlusvTR5Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_PlusvTR5Column), value, Me.dt740_019.I_PlusvTR5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_PlusvTR5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_PlusvTR5Column), Me.dt740_019.I_PlusvTR5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IAccRM_VIII() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_IAccRM_VIIIColumn), Me.dt740_019.I_IAccRM_VIIIColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_IAccRM_VIIIColumn), value, Me.dt740_019.I_IAccRM_VIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IAccRM_VIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_IAccRM_VIIIColumn), Me.dt740_019.I_IAccRM_VIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Acc20_RM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_Acc20_RMColumn), Me.dt740_019.I_Acc20_RMColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_Acc20_RMColumn), value, Me.dt740_019.I_Acc20_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Acc20_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_Acc20_RMColumn), Me.dt740_019.I_Acc20_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Acc20_TR() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_Acc20_TRColumn), Me.dt740_019.I_Acc20_TRColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_Acc20_TRColumn), value, Me.dt740_019.I_Acc20_TRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Acc20_TR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_Acc20_TRColumn), Me.dt740_019.I_Acc20_TRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Acc20() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_Acc20Column), Me.dt740_019.I_Acc20Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_Acc20Column), value, Me.dt740_019.I_Acc20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Acc20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_Acc20Column), Me.dt740_019.I_Acc20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpostaM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_ImpostaMColumn), Me.dt740_019.I_ImpostaMColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_ImpostaMColumn), value, Me.dt740_019.I_ImpostaMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpostaM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_ImpostaMColumn), Me.dt740_019.I_ImpostaMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpAddM29() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_ImpAddM29Column), Me.dt740_019.I_ImpAddM29Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_ImpAddM29Column), value, Me.dt740_019.I_ImpAddM29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpAddM29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_ImpAddM29Column), Me.dt740_019.I_ImpAddM29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpM30() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_ImpM30Column), Me.dt740_019.I_ImpM30Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_ImpM30Column), value, Me.dt740_019.I_ImpM30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpM30(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_ImpM30Column), Me.dt740_019.I_ImpM30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostW6() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostW6Column), Me.dt740_019.I_SostW6Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostW6Column), value, Me.dt740_019.I_SostW6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostW6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostW6Column), Me.dt740_019.I_SostW6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostW6_IAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostW6_IAccColumn), Me.dt740_019.I_SostW6_IAccColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostW6_IAccColumn), value, Me.dt740_019.I_SostW6_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostW6_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostW6_IAccColumn), Me.dt740_019.I_SostW6_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostW7() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostW7Column), Me.dt740_019.I_SostW7Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostW7Column), value, Me.dt740_019.I_SostW7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostW7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostW7Column), Me.dt740_019.I_SostW7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SostW7_IAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostW7_IAccColumn), Me.dt740_019.I_SostW7_IAccColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_SostW7_IAccColumn), value, Me.dt740_019.I_SostW7_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostW7_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_SostW7_IAccColumn), Me.dt740_019.I_SostW7_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_DirCamPrinc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_DirCamPrincColumn), Me.dt740_019.I_DirCamPrincColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(Me.dt740_019.I_DirCamPrincColumn), value, Me.dt740_019.I_DirCamPrincColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_019.I_DirCamPrincColumn), Me.dt740_019.I_DirCamPrincColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
