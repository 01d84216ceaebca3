Option Strict Off
Option Explicit On

Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property X26Cred() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26CredColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X26CredColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26CredColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X26CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X26Cred(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26CredColumn
                Dim strColumn As String = Me.dt740_012.X26CredColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X26Ecc() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26EccColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X26EccColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26EccColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X26EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X26Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26EccColumn
                Dim strColumn As String = Me.dt740_012.X26EccColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X26Rimb() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26RimbColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X26RimbColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26RimbColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X26RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X26Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26RimbColumn
                Dim strColumn As String = Me.dt740_012.X26RimbColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X26Comp() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26CompColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X26CompColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26CompColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X26CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X26Comp(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26CompColumn
                Dim strColumn As String = Me.dt740_012.X26CompColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X26MaggCred() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26MaggCredColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X26MaggCredColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26MaggCredColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X26MaggCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X26MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26MaggCredColumn
                Dim strColumn As String = Me.dt740_012.X26MaggCredColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X26_DaRW() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26_DaRWColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X26_DaRWColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26_DaRWColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X26_DaRWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X26_DaRW(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X26_DaRWColumn
                Dim strColumn As String = Me.dt740_012.X26_DaRWColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X27Debito() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27DebitoColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X27DebitoColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27DebitoColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X27DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X27Debito(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27DebitoColumn
                Dim strColumn As String = Me.dt740_012.X27DebitoColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X27Cred() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27CredColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X27CredColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27CredColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X27CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X27Cred(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27CredColumn
                Dim strColumn As String = Me.dt740_012.X27CredColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X27Ecc() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27EccColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X27EccColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27EccColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X27EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X27Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27EccColumn
                Dim strColumn As String = Me.dt740_012.X27EccColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X27Rimb() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27RimbColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X27RimbColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27RimbColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X27RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X27Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27RimbColumn
                Dim strColumn As String = Me.dt740_012.X27RimbColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X27Comp() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27CompColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X27CompColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27CompColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X27CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X27Comp(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27CompColumn
                Dim strColumn As String = Me.dt740_012.X27CompColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X27_DaRW() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27_DaRWColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X27_DaRWColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27_DaRWColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X27_DaRWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X27_DaRW(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X27_DaRWColumn
                Dim strColumn As String = Me.dt740_012.X27_DaRWColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X31Debito() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31DebitoColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X31DebitoColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31DebitoColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X31DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X31Debito(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31DebitoColumn
                Dim strColumn As String = Me.dt740_012.X31DebitoColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X31Cred() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31CredColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X31CredColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31CredColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X31CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X31Cred(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31CredColumn
                Dim strColumn As String = Me.dt740_012.X31CredColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X31Ecc() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31EccColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X31EccColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31EccColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X31EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X31Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31EccColumn
                Dim strColumn As String = Me.dt740_012.X31EccColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X31Rimb() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31RimbColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X31RimbColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31RimbColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X31RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X31Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31RimbColumn
                Dim strColumn As String = Me.dt740_012.X31RimbColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X31Comp() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31CompColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X31CompColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31CompColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X31CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X31Comp(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31CompColumn
                Dim strColumn As String = Me.dt740_012.X31CompColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X31MaggCred() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31MaggCredColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X31MaggCredColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31MaggCredColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X31MaggCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X31MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31MaggCredColumn
                Dim strColumn As String = Me.dt740_012.X31MaggCredColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X31_DaLM() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31_DaLMColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X31_DaLMColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31_DaLMColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X31_DaLMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X31_DaLM(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X31_DaLMColumn
                Dim strColumn As String = Me.dt740_012.X31_DaLMColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X33Debito() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33DebitoColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X33DebitoColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33DebitoColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X33DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X33Debito(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33DebitoColumn
                Dim strColumn As String = Me.dt740_012.X33DebitoColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X33Ecc() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33EccColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X33EccColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33EccColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X33EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X33Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33EccColumn
                Dim strColumn As String = Me.dt740_012.X33EccColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X33Rimb() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33RimbColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X33RimbColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33RimbColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X33RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X33Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33RimbColumn
                Dim strColumn As String = Me.dt740_012.X33RimbColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
        Public Property X33Comp() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33CompColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_012.X33CompColumn.ColumnName, False)
            End Get
            Set
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33CompColumn
                MyBase.SetField(Me(column), value, Me.dt740_012.X33CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X33Comp(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_012.X33CompColumn
                Dim strColumn As String = Me.dt740_012.X33CompColumn.ColumnName
                Return MyBase.GetFieldlong(Me(column), strColumn, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
