Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_019
    Inherits DataSetBase
    
    Partial Public Class _740_019Row
        Inherits DataRowBase
        
        Public Property FLAG() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.FLAGColumn),Me.dt740_019.FLAGColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.FLAGColumn),value,Me.dt740_019.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.DatVarColumn),Me.dt740_019.DatVarColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.DatVarColumn),value,Me.dt740_019.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.OraVarColumn),Me.dt740_019.OraVarColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.OraVarColumn),value,Me.dt740_019.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.FlagEditColumn),Me.dt740_019.FlagEditColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.FlagEditColumn),value,Me.dt740_019.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.ChiavePadreColumn),Me.dt740_019.ChiavePadreColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.ChiavePadreColumn),value,Me.dt740_019.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.ChiaveCustomColumn),Me.dt740_019.ChiaveCustomColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.ChiaveCustomColumn),value,Me.dt740_019.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property DicOrig() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.DicOrigColumn),Me.dt740_019.DicOrigColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.DicOrigColumn),value,Me.dt740_019.DicOrigColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_X() As Short
            Get 
                Return MyBase.GetFieldShort(Me(Me.dt740_019.Calc_XColumn),Me.dt740_019.Calc_XColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato " + _ 
                            "alla colonna Calc_X della tabella 740_019",value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_019.Calc_XColumn),value,Me.dt740_019.Calc_XColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatPre() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.DatPreColumn),Me.dt740_019.DatPreColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.DatPreColumn),value,Me.dt740_019.DatPreColumn.ColumnName)
            End Set
        End Property

        Public Property DataVer() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.DataVerColumn),Me.dt740_019.DataVerColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.DataVerColumn),value,Me.dt740_019.DataVerColumn.ColumnName)
            End Set
        End Property

        Public Property NumVer() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.NumVerColumn),Me.dt740_019.NumVerColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.NumVerColumn),value,Me.dt740_019.NumVerColumn.ColumnName)
            End Set
        End Property

        Public Property ContrPrevRavv() As String
            Get 
                Return MyBase.GetFieldString(Me(Me.dt740_019.ContrPrevRavvColumn),Me.dt740_019.ContrPrevRavvColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dt740_019.ContrPrevRavvColumn),value,Me.dt740_019.ContrPrevRavvColumn.ColumnName)
            End Set
        End Property

        Public Property Irpef() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IrpefColumn),Me.dt740_019.IrpefColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.IrpefColumn),value,Me.dt740_019.IrpefColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Irpef(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IrpefColumn),Me.dt740_019.IrpefColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property AddReg() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.AddRegColumn),Me.dt740_019.AddRegColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.AddRegColumn),value,Me.dt740_019.AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddReg(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.AddRegColumn),Me.dt740_019.AddRegColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property AddCom() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.AddComColumn),Me.dt740_019.AddComColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.AddComColumn),value,Me.dt740_019.AddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddCom(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.AddComColumn),Me.dt740_019.AddComColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property AddComRV17() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.AddComRV17Column),Me.dt740_019.AddComRV17Column.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.AddComRV17Column),value,Me.dt740_019.AddComRV17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddComRV17(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.AddComRV17Column),Me.dt740_019.AddComRV17Column.ColumnName,bolNegative)
            End Get
        End Property

        Public Property Acc1Irpef() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.Acc1IrpefColumn),Me.dt740_019.Acc1IrpefColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.Acc1IrpefColumn),value,Me.dt740_019.Acc1IrpefColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Acc1Irpef(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.Acc1IrpefColumn),Me.dt740_019.Acc1IrpefColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property SostB11() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SostB11Column),Me.dt740_019.SostB11Column.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.SostB11Column),value,Me.dt740_019.SostB11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SostB11(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SostB11Column),Me.dt740_019.SostB11Column.ColumnName,bolNegative)
            End Get
        End Property

        Public Property SostRC() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SostRCColumn),Me.dt740_019.SostRCColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.SostRCColumn),value,Me.dt740_019.SostRCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SostRC(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SostRCColumn),Me.dt740_019.SostRCColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property IAccDaVers() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IAccDaVersColumn),Me.dt740_019.IAccDaVersColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.IAccDaVersColumn),value,Me.dt740_019.IAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IAccDaVersColumn),Me.dt740_019.IAccDaVersColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property IvsReddMin() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IvsReddMinColumn),Me.dt740_019.IvsReddMinColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.IvsReddMinColumn),value,Me.dt740_019.IvsReddMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvsReddMin(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IvsReddMinColumn),Me.dt740_019.IvsReddMinColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property IvsReddMinCol() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IvsReddMinColColumn),Me.dt740_019.IvsReddMinColColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.IvsReddMinColColumn),value,Me.dt740_019.IvsReddMinColColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvsReddMinCol(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IvsReddMinColColumn),Me.dt740_019.IvsReddMinColColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property SaldIvs() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SaldIvsColumn),Me.dt740_019.SaldIvsColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.SaldIvsColumn),value,Me.dt740_019.SaldIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SaldIvs(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SaldIvsColumn),Me.dt740_019.SaldIvsColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property IRatIvs() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IRatIvsColumn),Me.dt740_019.IRatIvsColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.IRatIvsColumn),value,Me.dt740_019.IRatIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IRatIvs(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IRatIvsColumn),Me.dt740_019.IRatIvsColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property SaldIvsC() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SaldIvsCColumn),Me.dt740_019.SaldIvsCColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.SaldIvsCColumn),value,Me.dt740_019.SaldIvsCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SaldIvsC(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SaldIvsCColumn),Me.dt740_019.SaldIvsCColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property IRatIvsC() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IRatIvsCColumn),Me.dt740_019.IRatIvsCColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.IRatIvsCColumn),value,Me.dt740_019.IRatIvsCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IRatIvsC(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.IRatIvsCColumn),Me.dt740_019.IRatIvsCColumn.ColumnName,bolNegative)
            End Get
        End Property

        Public Property SaldCon() As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SaldConColumn),Me.dt740_019.SaldConColumn.ColumnName,False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(Me.dt740_019.SaldConColumn),value,Me.dt740_019.SaldConColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SaldCon(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return MyBase.GetFieldDec(Me(Me.dt740_019.SaldConColumn),Me.dt740_019.SaldConColumn.ColumnName,bolNegative)
            End Get
        End Property
    End Class
    
End Class
