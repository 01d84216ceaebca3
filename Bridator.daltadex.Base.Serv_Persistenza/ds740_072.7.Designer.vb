Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_072
    Inherits DataSetBase
    
    Partial Public Class _740_072Row
        Inherits DataRowBase
        
        Public Property VarDimVal29() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal29Column), Me.dt740_072.VarDimVal29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal29Column), value, Me.dt740_072.VarDimVal29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal29Column), Me.dt740_072.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod31() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod31Column), Me.dt740_072.VarDimCod31Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod31Column), value, Me.dt740_072.VarDimCod31Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal31() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal31Column), Me.dt740_072.VarDimVal31Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal31Column), value, Me.dt740_072.VarDimVal31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal31Column), Me.dt740_072.VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod32() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod32Column), Me.dt740_072.VarDimCod32Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod32Column), value, Me.dt740_072.VarDimCod32Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal32() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal32Column), Me.dt740_072.VarDimVal32Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal32Column), value, Me.dt740_072.VarDimVal32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal32Column), Me.dt740_072.VarDimVal32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod33() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod33Column), Me.dt740_072.VarDimCod33Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod33Column), value, Me.dt740_072.VarDimCod33Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagIrapCod33() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.FlagIrapCod33Column), Me.dt740_072.FlagIrapCod33Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.FlagIrapCod33Column), value, Me.dt740_072.FlagIrapCod33Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal33() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal33Column), Me.dt740_072.VarDimVal33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal33Column), value, Me.dt740_072.VarDimVal33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal33Column), Me.dt740_072.VarDimVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod34() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod34Column), Me.dt740_072.VarDimCod34Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod34Column), value, Me.dt740_072.VarDimCod34Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal34() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal34Column), Me.dt740_072.VarDimVal34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal34Column), value, Me.dt740_072.VarDimVal34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal34Column), Me.dt740_072.VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod40() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod40Column), Me.dt740_072.VarDimCod40Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod40Column), value, Me.dt740_072.VarDimCod40Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal40() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal40Column), Me.dt740_072.VarDimVal40Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal40Column), value, Me.dt740_072.VarDimVal40Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal40Column), Me.dt740_072.VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod41() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod41Column), Me.dt740_072.VarDimCod41Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod41Column), value, Me.dt740_072.VarDimCod41Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagVarDimVal41() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_072.FlagVarDimVal41Column), Me.dt740_072.FlagVarDimVal41Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt740_072.FlagVarDimVal41Column), value, Me.dt740_072.FlagVarDimVal41Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal41() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal41Column), Me.dt740_072.VarDimVal41Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal41Column), value, Me.dt740_072.VarDimVal41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal41Column), Me.dt740_072.VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod43() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod43Column), Me.dt740_072.VarDimCod43Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod43Column), value, Me.dt740_072.VarDimCod43Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal43() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal43Column), Me.dt740_072.VarDimVal43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal43Column), value, Me.dt740_072.VarDimVal43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal43Column), Me.dt740_072.VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod44() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod44Column), Me.dt740_072.VarDimCod44Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod44Column), value, Me.dt740_072.VarDimCod44Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal44() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal44Column), Me.dt740_072.VarDimVal44Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal44Column), value, Me.dt740_072.VarDimVal44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal44Column), Me.dt740_072.VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod47() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod47Column), Me.dt740_072.VarDimCod47Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod47Column), value, Me.dt740_072.VarDimCod47Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal47() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal47Column), Me.dt740_072.VarDimVal47Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal47Column), value, Me.dt740_072.VarDimVal47Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal47Column), Me.dt740_072.VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod50() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod50Column), Me.dt740_072.VarDimCod50Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod50Column), value, Me.dt740_072.VarDimCod50Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal50() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal50Column), Me.dt740_072.VarDimVal50Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal50Column), value, Me.dt740_072.VarDimVal50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal50Column), Me.dt740_072.VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod53() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod53Column), Me.dt740_072.VarDimCod53Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod53Column), value, Me.dt740_072.VarDimCod53Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal53() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal53Column), Me.dt740_072.VarDimVal53Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal53Column), value, Me.dt740_072.VarDimVal53Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal53(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal53Column), Me.dt740_072.VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod55() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod55Column), Me.dt740_072.VarDimCod55Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod55Column), value, Me.dt740_072.VarDimCod55Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal55() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal55Column), Me.dt740_072.VarDimVal55Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal55Column), value, Me.dt740_072.VarDimVal55Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal55(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal55Column), Me.dt740_072.VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod56() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_072.VarDimCod56Column), Me.dt740_072.VarDimCod56Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_072.VarDimCod56Column), value, Me.dt740_072.VarDimCod56Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal56() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_072.VarDimVal56Column), Me.dt740_072.VarDimVal56Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_072.VarDimVal56Column), value, Me.dt740_072.VarDimVal56Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
