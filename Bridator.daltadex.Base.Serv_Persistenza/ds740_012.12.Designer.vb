Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class ds740_012
    Inherits DataSetBase


    Partial Public Class _740_012Row
        Inherits DataRowBase

        Public ReadOnly Property Ac1IvsTitP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac1IvsTitPColumn), Me.dt740_012.Ac1IvsTitPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIvsColP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.SalIvsColPColumn), Me.dt740_012.SalIvsColPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.SalIvsColPColumn), value, Me.dt740_012.SalIvsColPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIvsColP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.SalIvsColPColumn), Me.dt740_012.SalIvsColPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1IvsColP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac1IvsColPColumn), Me.dt740_012.Ac1IvsColPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.Ac1IvsColPColumn), value, Me.dt740_012.Ac1IvsColPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IvsColP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac1IvsColPColumn), Me.dt740_012.Ac1IvsColPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalContPrevP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.SalContPrevPColumn), Me.dt740_012.SalContPrevPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.SalContPrevPColumn), value, Me.dt740_012.SalContPrevPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalContPrevP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.SalContPrevPColumn), Me.dt740_012.SalContPrevPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1ContPrevP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac1ContPrevPColumn), Me.dt740_012.Ac1ContPrevPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.Ac1ContPrevPColumn), value, Me.dt740_012.Ac1ContPrevPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1ContPrevP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac1ContPrevPColumn), Me.dt740_012.Ac1ContPrevPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalAltreImpP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.SalAltreImpPColumn), Me.dt740_012.SalAltreImpPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.SalAltreImpPColumn), value, Me.dt740_012.SalAltreImpPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalAltreImpP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.SalAltreImpPColumn), Me.dt740_012.SalAltreImpPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotSalP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotSalPColumn), Me.dt740_012.TotSalPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.TotSalPColumn), value, Me.dt740_012.TotSalPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSalP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotSalPColumn), Me.dt740_012.TotSalPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCreDimIP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotCreDimIPColumn), Me.dt740_012.TotCreDimIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.TotCreDimIPColumn), value, Me.dt740_012.TotCreDimIPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCreDimIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotCreDimIPColumn), Me.dt740_012.TotCreDimIPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotVersIP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotVersIPColumn), Me.dt740_012.TotVersIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.TotVersIPColumn), value, Me.dt740_012.TotVersIPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotVersIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotVersIPColumn), Me.dt740_012.TotVersIPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2IrpefP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2IrpefPColumn), Me.dt740_012.Ac2IrpefPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.Ac2IrpefPColumn), value, Me.dt740_012.Ac2IrpefPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2IrpefP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2IrpefPColumn), Me.dt740_012.Ac2IrpefPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2IrapP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2IrapPColumn), Me.dt740_012.Ac2IrapPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.Ac2IrapPColumn), value, Me.dt740_012.Ac2IrapPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2IrapP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2IrapPColumn), Me.dt740_012.Ac2IrapPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2IvsTitP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2IvsTitPColumn), Me.dt740_012.Ac2IvsTitPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.Ac2IvsTitPColumn), value, Me.dt740_012.Ac2IvsTitPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2IvsTitP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2IvsTitPColumn), Me.dt740_012.Ac2IvsTitPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2IvsColP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2IvsColPColumn), Me.dt740_012.Ac2IvsColPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.Ac2IvsColPColumn), value, Me.dt740_012.Ac2IvsColPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2IvsColP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2IvsColPColumn), Me.dt740_012.Ac2IvsColPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2ContPrevP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2ContPrevPColumn), Me.dt740_012.Ac2ContPrevPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.Ac2ContPrevPColumn), value, Me.dt740_012.Ac2ContPrevPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2ContPrevP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2ContPrevPColumn), Me.dt740_012.Ac2ContPrevPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2AltreImpP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2AltreImpPColumn), Me.dt740_012.Ac2AltreImpPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.Ac2AltreImpPColumn), value, Me.dt740_012.Ac2AltreImpPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2AltreImpP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.Ac2AltreImpPColumn), Me.dt740_012.Ac2AltreImpPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAccIIP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotAccIIPColumn), Me.dt740_012.TotAccIIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.TotAccIIPColumn), value, Me.dt740_012.TotAccIIPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAccIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotAccIIPColumn), Me.dt740_012.TotAccIIPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCreDimIIP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotCreDimIIPColumn), Me.dt740_012.TotCreDimIIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.TotCreDimIIPColumn), value, Me.dt740_012.TotCreDimIIPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCreDimIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotCreDimIIPColumn), Me.dt740_012.TotCreDimIIPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotVersIIP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotVersIIPColumn), Me.dt740_012.TotVersIIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.TotVersIIPColumn), value, Me.dt740_012.TotVersIIPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotVersIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotVersIIPColumn), Me.dt740_012.TotVersIIPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotVersP() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotVersPColumn), Me.dt740_012.TotVersPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.TotVersPColumn), value, Me.dt740_012.TotVersPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotVersP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.TotVersPColumn), Me.dt740_012.TotVersPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIrpefD() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.SalIrpefDColumn), Me.dt740_012.SalIrpefDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.SalIrpefDColumn), value, Me.dt740_012.SalIrpefDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIrpefD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.SalIrpefDColumn), Me.dt740_012.SalIrpefDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AddRegD() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.AddRegDColumn), Me.dt740_012.AddRegDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.AddRegDColumn), value, Me.dt740_012.AddRegDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddRegD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.AddRegDColumn), Me.dt740_012.AddRegDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AddComD() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.AddComDColumn), Me.dt740_012.AddComDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.AddComDColumn), value, Me.dt740_012.AddComDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddComD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.AddComDColumn), Me.dt740_012.AddComDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property AccAddComD() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_012.AccAddComDColumn), Me.dt740_012.AccAddComDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_012.AccAddComDColumn), value, Me.dt740_012.AccAddComDColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
