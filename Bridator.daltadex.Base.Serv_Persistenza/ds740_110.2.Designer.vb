Option Strict Off
Option Explicit On

Partial Public Class ds740_110
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_110Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property NumCapiN28(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN28Column), Me.dt740_110.NumCapiN28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi6Column), Me.dt740_110.NumCapi6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi6Column), value, Me.dt740_110.NumCapi6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi6Column), Me.dt740_110.NumCapi6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN6Column), Me.dt740_110.NumCapiN6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN6Column), value, Me.dt740_110.NumCapiN6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN6Column), Me.dt740_110.NumCapiN6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi29() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi29Column), Me.dt740_110.NumCapi29Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi29Column), value, Me.dt740_110.NumCapi29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi29(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi29Column), Me.dt740_110.NumCapi29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN29() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN29Column), Me.dt740_110.NumCapiN29Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN29Column), value, Me.dt740_110.NumCapiN29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN29(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN29Column), Me.dt740_110.NumCapiN29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi7Column), Me.dt740_110.NumCapi7Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi7Column), value, Me.dt740_110.NumCapi7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi7Column), Me.dt740_110.NumCapi7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN7Column), Me.dt740_110.NumCapiN7Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN7Column), value, Me.dt740_110.NumCapiN7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN7Column), Me.dt740_110.NumCapiN7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi30() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi30Column), Me.dt740_110.NumCapi30Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi30Column), value, Me.dt740_110.NumCapi30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi30(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi30Column), Me.dt740_110.NumCapi30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN30() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN30Column), Me.dt740_110.NumCapiN30Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN30Column), value, Me.dt740_110.NumCapiN30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN30(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN30Column), Me.dt740_110.NumCapiN30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi8() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi8Column), Me.dt740_110.NumCapi8Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi8Column), value, Me.dt740_110.NumCapi8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi8Column), Me.dt740_110.NumCapi8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN8() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN8Column), Me.dt740_110.NumCapiN8Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN8Column), value, Me.dt740_110.NumCapiN8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN8Column), Me.dt740_110.NumCapiN8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi31() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi31Column), Me.dt740_110.NumCapi31Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi31Column), value, Me.dt740_110.NumCapi31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi31Column), Me.dt740_110.NumCapi31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN31() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN31Column), Me.dt740_110.NumCapiN31Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN31Column), value, Me.dt740_110.NumCapiN31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN31Column), Me.dt740_110.NumCapiN31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi9() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi9Column), Me.dt740_110.NumCapi9Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi9Column), value, Me.dt740_110.NumCapi9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi9Column), Me.dt740_110.NumCapi9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN9() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN9Column), Me.dt740_110.NumCapiN9Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN9Column), value, Me.dt740_110.NumCapiN9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN9Column), Me.dt740_110.NumCapiN9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi32() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi32Column), Me.dt740_110.NumCapi32Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi32Column), value, Me.dt740_110.NumCapi32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi32(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi32Column), Me.dt740_110.NumCapi32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN32() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN32Column), Me.dt740_110.NumCapiN32Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN32Column), value, Me.dt740_110.NumCapiN32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN32(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN32Column), Me.dt740_110.NumCapiN32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi10() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi10Column), Me.dt740_110.NumCapi10Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi10Column), value, Me.dt740_110.NumCapi10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi10Column), Me.dt740_110.NumCapi10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN10() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN10Column), Me.dt740_110.NumCapiN10Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN10Column), value, Me.dt740_110.NumCapiN10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN10Column), Me.dt740_110.NumCapiN10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi33() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi33Column), Me.dt740_110.NumCapi33Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi33Column), value, Me.dt740_110.NumCapi33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi33(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi33Column), Me.dt740_110.NumCapi33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN33() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN33Column), Me.dt740_110.NumCapiN33Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN33Column), value, Me.dt740_110.NumCapiN33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN33(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN33Column), Me.dt740_110.NumCapiN33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi11() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi11Column), Me.dt740_110.NumCapi11Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi11Column), value, Me.dt740_110.NumCapi11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi11Column), Me.dt740_110.NumCapi11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN11() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN11Column), Me.dt740_110.NumCapiN11Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapiN11Column), value, Me.dt740_110.NumCapiN11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapiN11Column), Me.dt740_110.NumCapiN11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi34() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.NumCapi34Column), Me.dt740_110.NumCapi34Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_110.NumCapi34Column), value, Me.dt740_110.NumCapi34Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
