Partial Public Class ds740_072
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads ReadOnly Property VarDimVal76(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal76Column), Me.dt740_072.VarDimVal76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod77() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod77Column), Me.dt740_072.VarDimCod77Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod77Column), value, Me.dt740_072.VarDimCod77Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal77() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal77Column), Me.dt740_072.VarDimVal77Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal77Column), value, Me.dt740_072.VarDimVal77Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal77(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal77Column), Me.dt740_072.VarDimVal77Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod79() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod79Column), Me.dt740_072.VarDimCod79Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod79Column), value, Me.dt740_072.VarDimCod79Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal79() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal79Column), Me.dt740_072.VarDimVal79Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal79Column), value, Me.dt740_072.VarDimVal79Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal79(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal79Column), Me.dt740_072.VarDimVal79Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod80() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod80Column), Me.dt740_072.VarDimCod80Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod80Column), value, Me.dt740_072.VarDimCod80Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal80() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal80Column), Me.dt740_072.VarDimVal80Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal80Column), value, Me.dt740_072.VarDimVal80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal80(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal80Column), Me.dt740_072.VarDimVal80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimVal81() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal81Column), Me.dt740_072.VarDimVal81Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal81Column), value, Me.dt740_072.VarDimVal81Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal81(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal81Column), Me.dt740_072.VarDimVal81Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod82() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod82Column), Me.dt740_072.VarDimCod82Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod82Column), value, Me.dt740_072.VarDimCod82Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal82() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal82Column), Me.dt740_072.VarDimVal82Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal82Column), value, Me.dt740_072.VarDimVal82Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal82(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal82Column), Me.dt740_072.VarDimVal82Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod83() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod83Column), Me.dt740_072.VarDimCod83Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod83Column), value, Me.dt740_072.VarDimCod83Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal83() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal83Column), Me.dt740_072.VarDimVal83Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal83Column), value, Me.dt740_072.VarDimVal83Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal83(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal83Column), Me.dt740_072.VarDimVal83Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod85() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod85Column), Me.dt740_072.VarDimCod85Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod85Column), value, Me.dt740_072.VarDimCod85Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal85() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal85Column), Me.dt740_072.VarDimVal85Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal85Column), value, Me.dt740_072.VarDimVal85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal85(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal85Column), Me.dt740_072.VarDimVal85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod86() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod86Column), Me.dt740_072.VarDimCod86Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod86Column), value, Me.dt740_072.VarDimCod86Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal86() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal86Column), Me.dt740_072.VarDimVal86Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal86Column), value, Me.dt740_072.VarDimVal86Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal86(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal86Column), Me.dt740_072.VarDimVal86Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod89() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod89Column), Me.dt740_072.VarDimCod89Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod89Column), value, Me.dt740_072.VarDimCod89Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal89() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal89Column), Me.dt740_072.VarDimVal89Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal89Column), value, Me.dt740_072.VarDimVal89Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal89(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal89Column), Me.dt740_072.VarDimVal89Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod91() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod91Column), Me.dt740_072.VarDimCod91Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod91Column), value, Me.dt740_072.VarDimCod91Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal91() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal91Column), Me.dt740_072.VarDimVal91Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal91Column), value, Me.dt740_072.VarDimVal91Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal91(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal91Column), Me.dt740_072.VarDimVal91Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod92() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod92Column), Me.dt740_072.VarDimCod92Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod92Column), value, Me.dt740_072.VarDimCod92Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal92() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal92Column), Me.dt740_072.VarDimVal92Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal92Column), value, Me.dt740_072.VarDimVal92Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal92(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal92Column), Me.dt740_072.VarDimVal92Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod93() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod93Column), Me.dt740_072.VarDimCod93Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod93Column), value, Me.dt740_072.VarDimCod93Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal93() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal93Column), Me.dt740_072.VarDimVal93Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal93Column), value, Me.dt740_072.VarDimVal93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal93(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal93Column), Me.dt740_072.VarDimVal93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod94() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod94Column), Me.dt740_072.VarDimCod94Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod94Column), value, Me.dt740_072.VarDimCod94Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal94() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal94Column), Me.dt740_072.VarDimVal94Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal94Column), value, Me.dt740_072.VarDimVal94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal94(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal94Column), Me.dt740_072.VarDimVal94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod98() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod98Column), Me.dt740_072.VarDimCod98Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod98Column), value, Me.dt740_072.VarDimCod98Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal98() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal98Column), Me.dt740_072.VarDimVal98Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal98Column), value, Me.dt740_072.VarDimVal98Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal98(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal98Column), Me.dt740_072.VarDimVal98Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod99() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarDimCod99Column), Me.dt740_072.VarDimCod99Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimCod99Column), value, Me.dt740_072.VarDimCod99Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal99() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDimVal99Column), Me.dt740_072.VarDimVal99Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDimVal99Column), value, Me.dt740_072.VarDimVal99Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
