Option Strict Off
Option Explicit On

Partial Public Class ds740_058
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_058Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property LM11_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM11_IresColumn), Me.dt740_058.LM11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM11_IresColumn), value, Me.dt740_058.LM11_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM11_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM11_IresColumn), Me.dt740_058.LM11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM36_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM36_IresColumn), Me.dt740_058.LM36_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM36_IresColumn), value, Me.dt740_058.LM36_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM36_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM36_IresColumn), Me.dt740_058.LM36_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM37c4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c4_IresColumn), Me.dt740_058.LM37c4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM37c4_IresColumn), value, Me.dt740_058.LM37c4_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM37c4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c4_IresColumn), Me.dt740_058.LM37c4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM37c5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c5_IresColumn), Me.dt740_058.LM37c5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM37c5_IresColumn), value, Me.dt740_058.LM37c5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM37c5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c5_IresColumn), Me.dt740_058.LM37c5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM37c6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c6_IresColumn), Me.dt740_058.LM37c6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM37c6_IresColumn), value, Me.dt740_058.LM37c6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM37c6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c6_IresColumn), Me.dt740_058.LM37c6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM38_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM38_IresColumn), Me.dt740_058.LM38_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM38_IresColumn), value, Me.dt740_058.LM38_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM38_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM38_IresColumn), Me.dt740_058.LM38_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM39_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM39_IresColumn), Me.dt740_058.LM39_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM39_IresColumn), value, Me.dt740_058.LM39_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM39_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM39_IresColumn), Me.dt740_058.LM39_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM40c5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM40c5_IresColumn), Me.dt740_058.LM40c5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM40c5_IresColumn), value, Me.dt740_058.LM40c5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM40c5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM40c5_IresColumn), Me.dt740_058.LM40c5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM41_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM41_IresColumn), Me.dt740_058.LM41_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM41_IresColumn), value, Me.dt740_058.LM41_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM41_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM41_IresColumn), Me.dt740_058.LM41_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM42_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM42_IresColumn), Me.dt740_058.LM42_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM42_IresColumn), value, Me.dt740_058.LM42_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM42_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM42_IresColumn), Me.dt740_058.LM42_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM36_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM36_II_IresColumn), Me.dt740_058.LM36_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM36_II_IresColumn), value, Me.dt740_058.LM36_II_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM36_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM36_II_IresColumn), Me.dt740_058.LM36_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM37c4_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c4_II_IresColumn), Me.dt740_058.LM37c4_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM37c4_II_IresColumn), value, Me.dt740_058.LM37c4_II_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM37c4_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c4_II_IresColumn), Me.dt740_058.LM37c4_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM37c5_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c5_II_IresColumn), Me.dt740_058.LM37c5_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM37c5_II_IresColumn), value, Me.dt740_058.LM37c5_II_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM37c5_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c5_II_IresColumn), Me.dt740_058.LM37c5_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM37c6_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c6_II_IresColumn), Me.dt740_058.LM37c6_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM37c6_II_IresColumn), value, Me.dt740_058.LM37c6_II_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM37c6_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM37c6_II_IresColumn), Me.dt740_058.LM37c6_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM38_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM38_II_IresColumn), Me.dt740_058.LM38_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM38_II_IresColumn), value, Me.dt740_058.LM38_II_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM38_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM38_II_IresColumn), Me.dt740_058.LM38_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM39_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM39_II_IresColumn), Me.dt740_058.LM39_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM39_II_IresColumn), value, Me.dt740_058.LM39_II_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM39_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM39_II_IresColumn), Me.dt740_058.LM39_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM37c3Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM37c3FlagColumn), Me.dt740_058.LM37c3FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_058.LM37c3FlagColumn), value, Me.dt740_058.LM37c3FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property LM37c4Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM37c4FlagColumn), Me.dt740_058.LM37c4FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_058.LM37c4FlagColumn), value, Me.dt740_058.LM37c4FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property LM37c4Flag_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM37c4Flag_IresColumn), Me.dt740_058.LM37c4Flag_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_058.LM37c4Flag_IresColumn), value, Me.dt740_058.LM37c4Flag_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Property LM37c5Flag_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM37c5Flag_IresColumn), Me.dt740_058.LM37c5Flag_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_058.LM37c5Flag_IresColumn), value, Me.dt740_058.LM37c5Flag_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Property LM37c4Flag_II_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM37c4Flag_II_IresColumn), Me.dt740_058.LM37c4Flag_II_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_058.LM37c4Flag_II_IresColumn), value, Me.dt740_058.LM37c4Flag_II_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Property LM37c5Flag_II_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_058.LM37c5Flag_II_IresColumn), Me.dt740_058.LM37c5Flag_II_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_058.LM37c5Flag_II_IresColumn), value, Me.dt740_058.LM37c5Flag_II_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Property LM40c24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM40c24Column), Me.dt740_058.LM40c24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM40c24Column), value, Me.dt740_058.LM40c24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM40c24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM40c24Column), Me.dt740_058.LM40c24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM40c24_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM40c24_ManColumn), Me.dt740_058.LM40c24_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM40c24_ManColumn), value, Me.dt740_058.LM40c24_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM40c24_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM40c24_ManColumn), Me.dt740_058.LM40c24_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LM40c24_Calc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_058.LM40c24_CalcColumn), Me.dt740_058.LM40c24_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_058.LM40c24_CalcColumn), value, Me.dt740_058.LM40c24_CalcColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
