Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property IRES_2_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_1Column), Me.dtIMP_001.IRES_2_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_2_1Column), value, Me.dtIMP_001.IRES_2_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_2_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_1Column), Me.dtIMP_001.IRES_2_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_2_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_2Column), Me.dtIMP_001.IRES_2_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_2_2Column), value, Me.dtIMP_001.IRES_2_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_2Column), Me.dtIMP_001.IRES_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_2_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_3Column), Me.dtIMP_001.IRES_2_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_2_3Column), value, Me.dtIMP_001.IRES_2_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_2_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_3Column), Me.dtIMP_001.IRES_2_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_2_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_4Column), Me.dtIMP_001.IRES_2_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_2_4Column), value, Me.dtIMP_001.IRES_2_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_2_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_4Column), Me.dtIMP_001.IRES_2_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_2_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_5Column), Me.dtIMP_001.IRES_2_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_2_5Column), value, Me.dtIMP_001.IRES_2_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_2_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_5Column), Me.dtIMP_001.IRES_2_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_2_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_6Column), Me.dtIMP_001.IRES_2_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_2_6Column), value, Me.dtIMP_001.IRES_2_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_2_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_6Column), Me.dtIMP_001.IRES_2_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_1_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_1Column), Me.dtIMP_001.IRES_1_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_1_1Column), value, Me.dtIMP_001.IRES_1_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_1_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_1Column), Me.dtIMP_001.IRES_1_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_1_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_2Column), Me.dtIMP_001.IRES_1_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_1_2Column), value, Me.dtIMP_001.IRES_1_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_1_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_2Column), Me.dtIMP_001.IRES_1_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_1_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_3Column), Me.dtIMP_001.IRES_1_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_1_3Column), value, Me.dtIMP_001.IRES_1_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_1_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_3Column), Me.dtIMP_001.IRES_1_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_1_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_4Column), Me.dtIMP_001.IRES_1_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_1_4Column), value, Me.dtIMP_001.IRES_1_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_1_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_4Column), Me.dtIMP_001.IRES_1_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_1_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_5Column), Me.dtIMP_001.IRES_1_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_1_5Column), value, Me.dtIMP_001.IRES_1_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_1_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_5Column), Me.dtIMP_001.IRES_1_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRES_1_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_6Column), Me.dtIMP_001.IRES_1_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.IRES_1_6Column), value, Me.dtIMP_001.IRES_1_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRES_1_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_6Column), Me.dtIMP_001.IRES_1_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcAliIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.CalcAliIrapColumn), Me.dtIMP_001.CalcAliIrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.CalcAliIrapColumn), value, Me.dtIMP_001.CalcAliIrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ali_2_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_1Column), Me.dtIMP_001.Ali_2_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_2_1Column), value, Me.dtIMP_001.Ali_2_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_2_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_1Column), Me.dtIMP_001.Ali_2_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ali_2_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_2Column), Me.dtIMP_001.Ali_2_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_2_2Column), value, Me.dtIMP_001.Ali_2_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_2Column), Me.dtIMP_001.Ali_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ali_2_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_3Column), Me.dtIMP_001.Ali_2_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_2_3Column), value, Me.dtIMP_001.Ali_2_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_2_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_3Column), Me.dtIMP_001.Ali_2_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ali_2_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_4Column), Me.dtIMP_001.Ali_2_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_2_4Column), value, Me.dtIMP_001.Ali_2_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_2_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_4Column), Me.dtIMP_001.Ali_2_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ali_2_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_5Column), Me.dtIMP_001.Ali_2_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_2_5Column), value, Me.dtIMP_001.Ali_2_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_2_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_5Column), Me.dtIMP_001.Ali_2_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ali_2_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_6Column), Me.dtIMP_001.Ali_2_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_2_6Column), value, Me.dtIMP_001.Ali_2_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_2_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_2_6Column), Me.dtIMP_001.Ali_2_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ali_1_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_1_1Column), Me.dtIMP_001.Ali_1_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_1_1Column), value, Me.dtIMP_001.Ali_1_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_1_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_1_1Column), Me.dtIMP_001.Ali_1_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ali_1_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_1_2Column), Me.dtIMP_001.Ali_1_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_1_2Column), value, Me.dtIMP_001.Ali_1_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_1_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_1_2Column), Me.dtIMP_001.Ali_1_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ali_1_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_1_3Column), Me.dtIMP_001.Ali_1_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_001.Ali_1_3Column), value, Me.dtIMP_001.Ali_1_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali_1_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.Ali_1_3Column), Me.dtIMP_001.Ali_1_3Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
