Option Strict Off
Option Explicit On

Partial Public Class ds740_015
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_015Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property C_3_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_3_3Column), Me.dt740_015.C_3_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_3_3Column), value, Me.dt740_015.C_3_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_3_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_3_3Column), Me.dt740_015.C_3_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_4_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_4_1Column), Me.dt740_015.C_4_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_4_1Column), value, Me.dt740_015.C_4_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_4_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_4_1Column), Me.dt740_015.C_4_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_4_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_4_2Column), Me.dt740_015.C_4_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_4_2Column), value, Me.dt740_015.C_4_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_4_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_4_2Column), Me.dt740_015.C_4_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_4_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_4_3Column), Me.dt740_015.C_4_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_4_3Column), value, Me.dt740_015.C_4_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_4_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_4_3Column), Me.dt740_015.C_4_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_4_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_4_4Column), Me.dt740_015.C_4_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_4_4Column), value, Me.dt740_015.C_4_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_4_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_4_4Column), Me.dt740_015.C_4_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_5_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_1Column), Me.dt740_015.C_5_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_5_1Column), value, Me.dt740_015.C_5_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_5_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_1Column), Me.dt740_015.C_5_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_5_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_2Column), Me.dt740_015.C_5_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_5_2Column), value, Me.dt740_015.C_5_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_5_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_2Column), Me.dt740_015.C_5_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_5_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_3Column), Me.dt740_015.C_5_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_5_3Column), value, Me.dt740_015.C_5_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_5_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_3Column), Me.dt740_015.C_5_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_5_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_4Column), Me.dt740_015.C_5_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_5_4Column), value, Me.dt740_015.C_5_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_5_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_4Column), Me.dt740_015.C_5_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_5_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_5Column), Me.dt740_015.C_5_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_5_5Column), value, Me.dt740_015.C_5_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_5_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_5_5Column), Me.dt740_015.C_5_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_6_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_1Column), Me.dt740_015.C_6_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_6_1Column), value, Me.dt740_015.C_6_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_6_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_1Column), Me.dt740_015.C_6_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_6_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_2Column), Me.dt740_015.C_6_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_6_2Column), value, Me.dt740_015.C_6_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_6_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_2Column), Me.dt740_015.C_6_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_6_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_3Column), Me.dt740_015.C_6_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_6_3Column), value, Me.dt740_015.C_6_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_6_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_3Column), Me.dt740_015.C_6_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_6_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_4Column), Me.dt740_015.C_6_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_6_4Column), value, Me.dt740_015.C_6_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_6_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_4Column), Me.dt740_015.C_6_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_6_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_5Column), Me.dt740_015.C_6_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_6_5Column), value, Me.dt740_015.C_6_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_6_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_6_5Column), Me.dt740_015.C_6_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_1Column), Me.dt740_015.C_Tot_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_Tot_1Column), value, Me.dt740_015.C_Tot_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_1Column), Me.dt740_015.C_Tot_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_2Column), Me.dt740_015.C_Tot_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_Tot_2Column), value, Me.dt740_015.C_Tot_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_2Column), Me.dt740_015.C_Tot_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_3Column), Me.dt740_015.C_Tot_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_Tot_3Column), value, Me.dt740_015.C_Tot_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_3Column), Me.dt740_015.C_Tot_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_4Column), Me.dt740_015.C_Tot_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_Tot_4Column), value, Me.dt740_015.C_Tot_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_4Column), Me.dt740_015.C_Tot_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_5Column), Me.dt740_015.C_Tot_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_Tot_5Column), value, Me.dt740_015.C_Tot_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_5Column), Me.dt740_015.C_Tot_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Tot_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_6Column), Me.dt740_015.C_Tot_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_Tot_6Column), value, Me.dt740_015.C_Tot_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Tot_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_015.C_Tot_6Column), Me.dt740_015.C_Tot_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Annota1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_015.C_Annota1Column), Me.dt740_015.C_Annota1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_Annota1Column), value, Me.dt740_015.C_Annota1Column.ColumnName)
            End Set
        End Property
        
        Public Property C_Annota2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_015.C_Annota2Column), Me.dt740_015.C_Annota2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.C_Annota2Column), value, Me.dt740_015.C_Annota2Column.ColumnName)
            End Set
        End Property
        
        Public Property RipE23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_015.RipE23Column), Me.dt740_015.RipE23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_015.RipE23Column), value, Me.dt740_015.RipE23Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
