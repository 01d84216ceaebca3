Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_031
    Inherits DataSetBase

    Partial Public Class _740_031Row
        Inherits DataRowBase

        Private dt740_031 As _740_031DataTable


        Public Property EC3_ValFis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC3_ValFisColumn), Me.dt740_031.EC3_ValFisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC3_ValFisColumn), value, Me.dt740_031.EC3_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC3_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC3_ValFisColumn), Me.dt740_031.EC3_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC3_EccResidua As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC3_EccResiduaColumn), Me.dt740_031.EC3_EccResiduaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC3_EccResiduaColumn), value, Me.dt740_031.EC3_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC3_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC3_EccResiduaColumn), Me.dt740_031.EC3_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC4_EccPreg As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_EccPregColumn), Me.dt740_031.EC4_EccPregColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC4_EccPregColumn), value, Me.dt740_031.EC4_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_EccPregColumn), Me.dt740_031.EC4_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC4_Dec As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_DecColumn), Me.dt740_031.EC4_DecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC4_DecColumn), value, Me.dt740_031.EC4_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_DecColumn), Me.dt740_031.EC4_DecColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC4_ValCiv As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_ValCivColumn), Me.dt740_031.EC4_ValCivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC4_ValCivColumn), value, Me.dt740_031.EC4_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_ValCivColumn), Me.dt740_031.EC4_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC4_ValFis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_ValFisColumn), Me.dt740_031.EC4_ValFisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC4_ValFisColumn), value, Me.dt740_031.EC4_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_ValFisColumn), Me.dt740_031.EC4_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC4_EccResidua As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_EccResiduaColumn), Me.dt740_031.EC4_EccResiduaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC4_EccResiduaColumn), value, Me.dt740_031.EC4_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC4_EccResiduaColumn), Me.dt740_031.EC4_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC5_EccPreg As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_EccPregColumn), Me.dt740_031.EC5_EccPregColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC5_EccPregColumn), value, Me.dt740_031.EC5_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC5_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_EccPregColumn), Me.dt740_031.EC5_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC5_Dec As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_DecColumn), Me.dt740_031.EC5_DecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC5_DecColumn), value, Me.dt740_031.EC5_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC5_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_DecColumn), Me.dt740_031.EC5_DecColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC5_ValCiv As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_ValCivColumn), Me.dt740_031.EC5_ValCivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC5_ValCivColumn), value, Me.dt740_031.EC5_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC5_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_ValCivColumn), Me.dt740_031.EC5_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC5_ValFis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_ValFisColumn), Me.dt740_031.EC5_ValFisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC5_ValFisColumn), value, Me.dt740_031.EC5_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC5_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_ValFisColumn), Me.dt740_031.EC5_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC5_EccResidua As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_EccResiduaColumn), Me.dt740_031.EC5_EccResiduaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC5_EccResiduaColumn), value, Me.dt740_031.EC5_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC5_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC5_EccResiduaColumn), Me.dt740_031.EC5_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC6_EccPreg As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_EccPregColumn), Me.dt740_031.EC6_EccPregColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC6_EccPregColumn), value, Me.dt740_031.EC6_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC6_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_EccPregColumn), Me.dt740_031.EC6_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC6_Dec As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_DecColumn), Me.dt740_031.EC6_DecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC6_DecColumn), value, Me.dt740_031.EC6_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC6_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_DecColumn), Me.dt740_031.EC6_DecColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC6_ValCiv As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_ValCivColumn), Me.dt740_031.EC6_ValCivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC6_ValCivColumn), value, Me.dt740_031.EC6_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC6_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_ValCivColumn), Me.dt740_031.EC6_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC6_ValFis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_ValFisColumn), Me.dt740_031.EC6_ValFisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC6_ValFisColumn), value, Me.dt740_031.EC6_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC6_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_ValFisColumn), Me.dt740_031.EC6_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC6_EccResidua As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_EccResiduaColumn), Me.dt740_031.EC6_EccResiduaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC6_EccResiduaColumn), value, Me.dt740_031.EC6_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC6_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC6_EccResiduaColumn), Me.dt740_031.EC6_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC7_EccPreg As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_EccPregColumn), Me.dt740_031.EC7_EccPregColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC7_EccPregColumn), value, Me.dt740_031.EC7_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_EccPregColumn), Me.dt740_031.EC7_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC7_Dec As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_DecColumn), Me.dt740_031.EC7_DecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC7_DecColumn), value, Me.dt740_031.EC7_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_DecColumn), Me.dt740_031.EC7_DecColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC7_ValCiv As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_ValCivColumn), Me.dt740_031.EC7_ValCivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC7_ValCivColumn), value, Me.dt740_031.EC7_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_ValCivColumn), Me.dt740_031.EC7_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC7_ValFis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_ValFisColumn), Me.dt740_031.EC7_ValFisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC7_ValFisColumn), value, Me.dt740_031.EC7_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_ValFisColumn), Me.dt740_031.EC7_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EC7_EccResidua As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_EccResiduaColumn), Me.dt740_031.EC7_EccResiduaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_031.EC7_EccResiduaColumn), value, Me.dt740_031.EC7_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_031.EC7_EccResiduaColumn), Me.dt740_031.EC7_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
