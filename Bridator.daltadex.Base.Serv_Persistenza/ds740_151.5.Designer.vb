Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_151
    Inherits DataSetBase
    
    Partial Public Class _740_151Row
        Inherits DataRowBase
        
        Public ReadOnly Property R5CRedEffettivo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R5CRedEffettivoColumn),Me.dt740_151.R5CRedEffettivoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R5CRedMisto As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R5CRedMistoColumn),Me.dt740_151.R5CRedMistoColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R5CRedMistoColumn),value,Me.dt740_151.R5CRedMistoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5CRedMisto(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R5CRedMistoColumn),Me.dt740_151.R5CRedMistoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R6c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R6c1Column),Me.dt740_151.R6c1Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R6c1Column),value,Me.dt740_151.R6c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R6c1Column),Me.dt740_151.R6c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R6c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R6c2Column),Me.dt740_151.R6c2Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R6c2Column),value,Me.dt740_151.R6c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R6c2Column),Me.dt740_151.R6c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R7PerDal As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_151.R7PerDalColumn),Me.dt740_151.R7PerDalColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R7PerDalColumn),value,Me.dt740_151.R7PerDalColumn.ColumnName)
            End Set
        End Property
        
        Public Property R7PerAl As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_151.R7PerAlColumn),Me.dt740_151.R7PerAlColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R7PerAlColumn),value,Me.dt740_151.R7PerAlColumn.ColumnName)
            End Set
        End Property
        
        Public Property R7 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R7Column),Me.dt740_151.R7Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R7Column),value,Me.dt740_151.R7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R7Column),Me.dt740_151.R7Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R8c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8c1Column),Me.dt740_151.R8c1Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R8c1Column),value,Me.dt740_151.R8c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8c1Column),Me.dt740_151.R8c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R8c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8c2Column),Me.dt740_151.R8c2Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R8c2Column),value,Me.dt740_151.R8c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8c2Column),Me.dt740_151.R8c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R8c3 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8c3Column),Me.dt740_151.R8c3Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R8c3Column),value,Me.dt740_151.R8c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8c3Column),Me.dt740_151.R8c3Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R8c4 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8c4Column),Me.dt740_151.R8c4Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R8c4Column),value,Me.dt740_151.R8c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8c4Column),Me.dt740_151.R8c4Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R8CredPrec As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8CredPrecColumn),Me.dt740_151.R8CredPrecColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R8CredPrecColumn),value,Me.dt740_151.R8CredPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8CredPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8CredPrecColumn),Me.dt740_151.R8CredPrecColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R8CredPrecF24 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8CredPrecF24Column),Me.dt740_151.R8CredPrecF24Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R8CredPrecF24Column),value,Me.dt740_151.R8CredPrecF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R8CredPrecF24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R8CredPrecF24Column),Me.dt740_151.R8CredPrecF24Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R9c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c1Column),Me.dt740_151.R9c1Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c1Column),value,Me.dt740_151.R9c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c1Column),Me.dt740_151.R9c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R9c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c2Column),Me.dt740_151.R9c2Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c2Column),value,Me.dt740_151.R9c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c2Column),Me.dt740_151.R9c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R9c3 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c3Column),Me.dt740_151.R9c3Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c3Column),value,Me.dt740_151.R9c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c3Column),Me.dt740_151.R9c3Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R9c4 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c4Column),Me.dt740_151.R9c4Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c4Column),value,Me.dt740_151.R9c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c4Column),Me.dt740_151.R9c4Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R9c5 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_151.R9c5Column),Me.dt740_151.R9c5Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c5Column),value,Me.dt740_151.R9c5Column.ColumnName)
            End Set
        End Property
        
        Public Property R9c6 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_151.R9c6Column),Me.dt740_151.R9c6Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c6Column),value,Me.dt740_151.R9c6Column.ColumnName)
            End Set
        End Property
        
        Public Property R9c7 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_151.R9c7Column),Me.dt740_151.R9c7Column.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |E|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9c7 della tabella 740_151",value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_151.R9c7Column),value,Me.dt740_151.R9c7Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property R9c8 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c8Column),Me.dt740_151.R9c8Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c8Column),value,Me.dt740_151.R9c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c8Column),Me.dt740_151.R9c8Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R9c9 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c9Column),Me.dt740_151.R9c9Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c9Column),value,Me.dt740_151.R9c9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9c9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9c9Column),Me.dt740_151.R9c9Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R10 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R10Column),Me.dt740_151.R10Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R10Column),value,Me.dt740_151.R10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R10Column),Me.dt740_151.R10Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R11c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R11c1Column),Me.dt740_151.R11c1Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R11c1Column),value,Me.dt740_151.R11c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R11c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R11c1Column),Me.dt740_151.R11c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R11c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R11c2Column),Me.dt740_151.R11c2Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R11c2Column),value,Me.dt740_151.R11c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R11c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R11c2Column),Me.dt740_151.R11c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property R11c3 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R11c3Column),Me.dt740_151.R11c3Column.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R11c3Column),value,Me.dt740_151.R11c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R11c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R11c3Column),Me.dt740_151.R11c3Column.ColumnName,bolNegative)
            End Get
        End Property
    End Class
    
End Class
