Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IAccDaVersColumn), Me.dt740_012.IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IvsReddMin() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IvsReddMinColumn), Me.dt740_012.IvsReddMinColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.IvsReddMinColumn), value, Me.dt740_012.IvsReddMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvsReddMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IvsReddMinColumn), Me.dt740_012.IvsReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IvsReddMinCol() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IvsReddMinColColumn), Me.dt740_012.IvsReddMinColColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.IvsReddMinColColumn), value, Me.dt740_012.IvsReddMinColColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvsReddMinCol(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IvsReddMinColColumn), Me.dt740_012.IvsReddMinColColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SaldIvs() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SaldIvsColumn), Me.dt740_012.SaldIvsColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SaldIvsColumn), value, Me.dt740_012.SaldIvsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldIvs(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SaldIvsColumn), Me.dt740_012.SaldIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRatIvs() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IRatIvsColumn), Me.dt740_012.IRatIvsColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.IRatIvsColumn), value, Me.dt740_012.IRatIvsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRatIvs(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IRatIvsColumn), Me.dt740_012.IRatIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SaldIvsC() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SaldIvsCColumn), Me.dt740_012.SaldIvsCColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SaldIvsCColumn), value, Me.dt740_012.SaldIvsCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldIvsC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SaldIvsCColumn), Me.dt740_012.SaldIvsCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRatIvsC() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IRatIvsCColumn), Me.dt740_012.IRatIvsCColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.IRatIvsCColumn), value, Me.dt740_012.IRatIvsCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRatIvsC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IRatIvsCColumn), Me.dt740_012.IRatIvsCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SaldCon() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SaldConColumn), Me.dt740_012.SaldConColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SaldConColumn), value, Me.dt740_012.SaldConColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SaldConColumn), Me.dt740_012.SaldConColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRatCon() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IRatConColumn), Me.dt740_012.IRatConColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.IRatConColumn), value, Me.dt740_012.IRatConColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRatCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.IRatConColumn), Me.dt740_012.IRatConColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContrLavAutSport() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ContrLavAutSportColumn), Me.dt740_012.ContrLavAutSportColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.ContrLavAutSportColumn), value, Me.dt740_012.ContrLavAutSportColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrLavAutSport(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.ContrLavAutSportColumn), Me.dt740_012.ContrLavAutSportColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostLM46() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostLM46Column), Me.dt740_012.SostLM46Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostLM46Column), value, Me.dt740_012.SostLM46Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostLM46(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostLM46Column), Me.dt740_012.SostLM46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM31() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM31Column), Me.dt740_012.SostM31Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM31Column), value, Me.dt740_012.SostM31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM31(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM31Column), Me.dt740_012.SostM31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM32() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM32Column), Me.dt740_012.SostM32Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM32Column), value, Me.dt740_012.SostM32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM32(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM32Column), Me.dt740_012.SostM32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM33() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM33Column), Me.dt740_012.SostM33Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM33Column), value, Me.dt740_012.SostM33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM33(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM33Column), Me.dt740_012.SostM33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM62() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM62Column), Me.dt740_012.SostM62Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM62Column), value, Me.dt740_012.SostM62Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM62(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM62Column), Me.dt740_012.SostM62Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM82() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM82Column), Me.dt740_012.SostM82Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM82Column), value, Me.dt740_012.SostM82Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM82(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM82Column), Me.dt740_012.SostM82Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM91() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM91Column), Me.dt740_012.SostM91Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM91Column), value, Me.dt740_012.SostM91Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM91(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM91Column), Me.dt740_012.SostM91Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM37() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM37Column), Me.dt740_012.SostM37Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM37Column), value, Me.dt740_012.SostM37Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM37(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM37Column), Me.dt740_012.SostM37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM37_IAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM37_IAccColumn), Me.dt740_012.SostM37_IAccColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM37_IAccColumn), value, Me.dt740_012.SostM37_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM37_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM37_IAccColumn), Me.dt740_012.SostM37_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostM_SezIIB() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM_SezIIBColumn), Me.dt740_012.SostM_SezIIBColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostM_SezIIBColumn), value, Me.dt740_012.SostM_SezIIBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostM_SezIIB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostM_SezIIBColumn), Me.dt740_012.SostM_SezIIBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostT64() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostT64Column), Me.dt740_012.SostT64Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostT64Column), value, Me.dt740_012.SostT64Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostT64(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostT64Column), Me.dt740_012.SostT64Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostT74() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostT74Column), Me.dt740_012.SostT74Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostT74Column), value, Me.dt740_012.SostT74Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostT74(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostT74Column), Me.dt740_012.SostT74Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SostT90() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostT90Column), Me.dt740_012.SostT90Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_012.SostT90Column), value, Me.dt740_012.SostT90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SostT90(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_012.SostT90Column), Me.dt740_012.SostT90Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
