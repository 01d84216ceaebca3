Option Strict Off
Option Explicit On

Partial Public Class ds740_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_358Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property G22_VarDimVal19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal19Column), Me.dt740_358.G22_VarDimVal19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal19Column), value, Me.dt740_358.G22_VarDimVal19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal19Column), Me.dt740_358.G22_VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod20() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod20Column), Me.dt740_358.G22_VarDimCod20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod20Column), value, Me.dt740_358.G22_VarDimCod20Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal20Column), Me.dt740_358.G22_VarDimVal20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal20Column), value, Me.dt740_358.G22_VarDimVal20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal20Column), Me.dt740_358.G22_VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod21() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod21Column), Me.dt740_358.G22_VarDimCod21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod21Column), value, Me.dt740_358.G22_VarDimCod21Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal21Column), Me.dt740_358.G22_VarDimVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal21Column), value, Me.dt740_358.G22_VarDimVal21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal21Column), Me.dt740_358.G22_VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod22() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod22Column), Me.dt740_358.G22_VarDimCod22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod22Column), value, Me.dt740_358.G22_VarDimCod22Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal22Column), Me.dt740_358.G22_VarDimVal22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal22Column), value, Me.dt740_358.G22_VarDimVal22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal22Column), Me.dt740_358.G22_VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod23() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod23Column), Me.dt740_358.G22_VarDimCod23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod23Column), value, Me.dt740_358.G22_VarDimCod23Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_ImuDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_ImuDedColumn), Me.dt740_358.G22_ImuDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_ImuDedColumn), value, Me.dt740_358.G22_ImuDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_ImuDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_ImuDedColumn), Me.dt740_358.G22_ImuDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod26() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod26Column), Me.dt740_358.G22_VarDimCod26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod26Column), value, Me.dt740_358.G22_VarDimCod26Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal26Column), Me.dt740_358.G22_VarDimVal26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal26Column), value, Me.dt740_358.G22_VarDimVal26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal26Column), Me.dt740_358.G22_VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod27() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod27Column), Me.dt740_358.G22_VarDimCod27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod27Column), value, Me.dt740_358.G22_VarDimCod27Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal27Column), Me.dt740_358.G22_VarDimVal27Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal27Column), value, Me.dt740_358.G22_VarDimVal27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal27Column), Me.dt740_358.G22_VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod28() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod28Column), Me.dt740_358.G22_VarDimCod28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod28Column), value, Me.dt740_358.G22_VarDimCod28Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal28Column), Me.dt740_358.G22_VarDimVal28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal28Column), value, Me.dt740_358.G22_VarDimVal28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal28Column), Me.dt740_358.G22_VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod29() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod29Column), Me.dt740_358.G22_VarDimCod29Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod29Column), value, Me.dt740_358.G22_VarDimCod29Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal29Column), Me.dt740_358.G22_VarDimVal29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal29Column), value, Me.dt740_358.G22_VarDimVal29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal29Column), Me.dt740_358.G22_VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod30() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod30Column), Me.dt740_358.G22_VarDimCod30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod30Column), value, Me.dt740_358.G22_VarDimCod30Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal30() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal30Column), Me.dt740_358.G22_VarDimVal30Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal30Column), value, Me.dt740_358.G22_VarDimVal30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal30Column), Me.dt740_358.G22_VarDimVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod31() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod31Column), Me.dt740_358.G22_VarDimCod31Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod31Column), value, Me.dt740_358.G22_VarDimCod31Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal31Column), Me.dt740_358.G22_VarDimVal31Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal31Column), value, Me.dt740_358.G22_VarDimVal31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal31Column), Me.dt740_358.G22_VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod34() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod34Column), Me.dt740_358.G22_VarDimCod34Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod34Column), value, Me.dt740_358.G22_VarDimCod34Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal34Column), Me.dt740_358.G22_VarDimVal34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal34Column), value, Me.dt740_358.G22_VarDimVal34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal34Column), Me.dt740_358.G22_VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod36() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod36Column), Me.dt740_358.G22_VarDimCod36Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod36Column), value, Me.dt740_358.G22_VarDimCod36Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal36() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal36Column), Me.dt740_358.G22_VarDimVal36Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal36Column), value, Me.dt740_358.G22_VarDimVal36Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal36Column), Me.dt740_358.G22_VarDimVal36Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod37() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod37Column), Me.dt740_358.G22_VarDimCod37Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod37Column), value, Me.dt740_358.G22_VarDimCod37Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal37Column), Me.dt740_358.G22_VarDimVal37Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal37Column), value, Me.dt740_358.G22_VarDimVal37Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal37Column), Me.dt740_358.G22_VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
