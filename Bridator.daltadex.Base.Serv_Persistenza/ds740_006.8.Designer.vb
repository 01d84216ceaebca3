Option Strict Off
Option Explicit On

Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarDimVal43 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal43Column), Me.dt740_006.VarDimVal43Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal43Column), value, Me.dt740_006.VarDimVal43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal43Column), Me.dt740_006.VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod44 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod44Column), Me.dt740_006.VarDimCod44Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod44Column), value, Me.dt740_006.VarDimCod44Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal44 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal44Column), Me.dt740_006.VarDimVal44Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal44Column), value, Me.dt740_006.VarDimVal44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal44Column), Me.dt740_006.VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod47 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod47Column), Me.dt740_006.VarDimCod47Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod47Column), value, Me.dt740_006.VarDimCod47Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal47 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal47Column), Me.dt740_006.VarDimVal47Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal47Column), value, Me.dt740_006.VarDimVal47Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal47Column), Me.dt740_006.VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod50 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod50Column), Me.dt740_006.VarDimCod50Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod50Column), value, Me.dt740_006.VarDimCod50Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal50 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal50Column), Me.dt740_006.VarDimVal50Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal50Column), value, Me.dt740_006.VarDimVal50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal50Column), Me.dt740_006.VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod53 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod53Column), Me.dt740_006.VarDimCod53Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod53Column), value, Me.dt740_006.VarDimCod53Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal53 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal53Column), Me.dt740_006.VarDimVal53Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal53Column), value, Me.dt740_006.VarDimVal53Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal53(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal53Column), Me.dt740_006.VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod55 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod55Column), Me.dt740_006.VarDimCod55Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod55Column), value, Me.dt740_006.VarDimCod55Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal55 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal55Column), Me.dt740_006.VarDimVal55Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal55Column), value, Me.dt740_006.VarDimVal55Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal55(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal55Column), Me.dt740_006.VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod56 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod56Column), Me.dt740_006.VarDimCod56Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod56Column), value, Me.dt740_006.VarDimCod56Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal56 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal56Column), Me.dt740_006.VarDimVal56Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal56Column), value, Me.dt740_006.VarDimVal56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal56(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal56Column), Me.dt740_006.VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod57 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod57Column), Me.dt740_006.VarDimCod57Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod57Column), value, Me.dt740_006.VarDimCod57Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal57 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal57Column), Me.dt740_006.VarDimVal57Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal57Column), value, Me.dt740_006.VarDimVal57Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal57Column), Me.dt740_006.VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod58 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod58Column), Me.dt740_006.VarDimCod58Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod58Column), value, Me.dt740_006.VarDimCod58Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal58 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal58Column), Me.dt740_006.VarDimVal58Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal58Column), value, Me.dt740_006.VarDimVal58Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal58Column), Me.dt740_006.VarDimVal58Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod59 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod59Column), Me.dt740_006.VarDimCod59Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod59Column), value, Me.dt740_006.VarDimCod59Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal59 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal59Column), Me.dt740_006.VarDimVal59Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal59Column), value, Me.dt740_006.VarDimVal59Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal59Column), Me.dt740_006.VarDimVal59Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod60 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod60Column), Me.dt740_006.VarDimCod60Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod60Column), value, Me.dt740_006.VarDimCod60Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal60 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal60Column), Me.dt740_006.VarDimVal60Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal60Column), value, Me.dt740_006.VarDimVal60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal60Column), Me.dt740_006.VarDimVal60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod61 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod61Column), Me.dt740_006.VarDimCod61Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod61Column), value, Me.dt740_006.VarDimCod61Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal61 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal61Column), Me.dt740_006.VarDimVal61Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal61Column), value, Me.dt740_006.VarDimVal61Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal61(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal61Column), Me.dt740_006.VarDimVal61Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod62 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod62Column), Me.dt740_006.VarDimCod62Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod62Column), value, Me.dt740_006.VarDimCod62Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal62 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal62Column), Me.dt740_006.VarDimVal62Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal62Column), value, Me.dt740_006.VarDimVal62Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal62(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal62Column), Me.dt740_006.VarDimVal62Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod63 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod63Column), Me.dt740_006.VarDimCod63Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod63Column), value, Me.dt740_006.VarDimCod63Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal63 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal63Column), Me.dt740_006.VarDimVal63Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimVal63Column), value, Me.dt740_006.VarDimVal63Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal63(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VarDimVal63Column), Me.dt740_006.VarDimVal63Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod66 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.VarDimCod66Column), Me.dt740_006.VarDimCod66Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_006.VarDimCod66Column), value, Me.dt740_006.VarDimCod66Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
