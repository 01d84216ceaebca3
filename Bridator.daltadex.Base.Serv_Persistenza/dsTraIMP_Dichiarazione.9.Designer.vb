Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property VarDimVal28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal28Column), Me.dtIMP_072.VarDimVal28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal28Column), value, Me.dtIMP_072.VarDimVal28Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal28Column), Me.dtIMP_072.VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod29() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod29Column), Me.dtIMP_072.VarDimCod29Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod29Column), value, Me.dtIMP_072.VarDimCod29Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal29Column), Me.dtIMP_072.VarDimVal29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal29Column), value, Me.dtIMP_072.VarDimVal29Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal29Column), Me.dtIMP_072.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod30() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod30Column), Me.dtIMP_072.VarDimCod30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod30Column), value, Me.dtIMP_072.VarDimCod30Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal30() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal30Column), Me.dtIMP_072.VarDimVal30Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal30Column), value, Me.dtIMP_072.VarDimVal30Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal30Column), Me.dtIMP_072.VarDimVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod31() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod31Column), Me.dtIMP_072.VarDimCod31Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod31Column), value, Me.dtIMP_072.VarDimCod31Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal31Column), Me.dtIMP_072.VarDimVal31Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal31Column), value, Me.dtIMP_072.VarDimVal31Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal31Column), Me.dtIMP_072.VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod32() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod32Column), Me.dtIMP_072.VarDimCod32Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod32Column), value, Me.dtIMP_072.VarDimCod32Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal32() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal32Column), Me.dtIMP_072.VarDimVal32Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal32Column), value, Me.dtIMP_072.VarDimVal32Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal32Column), Me.dtIMP_072.VarDimVal32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod33() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod33Column), Me.dtIMP_072.VarDimCod33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod33Column), value, Me.dtIMP_072.VarDimCod33Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagIrapCod33() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_072.FlagIrapCod33Column), Me.dtIMP_072.FlagIrapCod33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.FlagIrapCod33Column), value, Me.dtIMP_072.FlagIrapCod33Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal33Column), Me.dtIMP_072.VarDimVal33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal33Column), value, Me.dtIMP_072.VarDimVal33Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal33Column), Me.dtIMP_072.VarDimVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod34() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod34Column), Me.dtIMP_072.VarDimCod34Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod34Column), value, Me.dtIMP_072.VarDimCod34Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal34Column), Me.dtIMP_072.VarDimVal34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal34Column), value, Me.dtIMP_072.VarDimVal34Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal34Column), Me.dtIMP_072.VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod37() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod37Column), Me.dtIMP_072.VarDimCod37Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod37Column), value, Me.dtIMP_072.VarDimCod37Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal37Column), Me.dtIMP_072.VarDimVal37Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal37Column), value, Me.dtIMP_072.VarDimVal37Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal37Column), Me.dtIMP_072.VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod40() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod40Column), Me.dtIMP_072.VarDimCod40Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod40Column), value, Me.dtIMP_072.VarDimCod40Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal40Column), Me.dtIMP_072.VarDimVal40Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal40Column), value, Me.dtIMP_072.VarDimVal40Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal40Column), Me.dtIMP_072.VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod41() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod41Column), Me.dtIMP_072.VarDimCod41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod41Column), value, Me.dtIMP_072.VarDimCod41Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagVarDimVal41() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_072.FlagVarDimVal41Column), Me.dtIMP_072.FlagVarDimVal41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.FlagVarDimVal41Column), value, Me.dtIMP_072.FlagVarDimVal41Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal41Column), Me.dtIMP_072.VarDimVal41Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal41Column), value, Me.dtIMP_072.VarDimVal41Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal41Column), Me.dtIMP_072.VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod42() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod42Column), Me.dtIMP_072.VarDimCod42Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod42Column), value, Me.dtIMP_072.VarDimCod42Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal42Column), Me.dtIMP_072.VarDimVal42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal42Column), value, Me.dtIMP_072.VarDimVal42Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal42Column), Me.dtIMP_072.VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod46() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod46Column), Me.dtIMP_072.VarDimCod46Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod46Column), value, Me.dtIMP_072.VarDimCod46Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal46Column), Me.dtIMP_072.VarDimVal46Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal46Column), value, Me.dtIMP_072.VarDimVal46Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal46Column), Me.dtIMP_072.VarDimVal46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod47() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod47Column), Me.dtIMP_072.VarDimCod47Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod47Column), value, Me.dtIMP_072.VarDimCod47Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarDimVal47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal47Column), Me.dtIMP_072.VarDimVal47Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal47Column), value, Me.dtIMP_072.VarDimVal47Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal47Column), Me.dtIMP_072.VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod48() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod48Column), Me.dtIMP_072.VarDimCod48Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod48Column), value, Me.dtIMP_072.VarDimCod48Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
