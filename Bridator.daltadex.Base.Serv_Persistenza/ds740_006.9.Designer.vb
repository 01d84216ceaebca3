Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarDimVal66 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal66Column), Me.dt740_006.VarDimVal66Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal66Column), value, Me.dt740_006.VarDimVal66Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal66(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal66Column), Me.dt740_006.VarDimVal66Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod67 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod67Column), Me.dt740_006.VarDimCod67Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod67Column), value, Me.dt740_006.VarDimCod67Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal67 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal67Column), Me.dt740_006.VarDimVal67Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal67Column), value, Me.dt740_006.VarDimVal67Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal67Column), Me.dt740_006.VarDimVal67Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod68 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod68Column), Me.dt740_006.VarDimCod68Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod68Column), value, Me.dt740_006.VarDimCod68Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal68 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal68Column), Me.dt740_006.VarDimVal68Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal68Column), value, Me.dt740_006.VarDimVal68Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal68(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal68Column), Me.dt740_006.VarDimVal68Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod69 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod69Column), Me.dt740_006.VarDimCod69Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod69Column), value, Me.dt740_006.VarDimCod69Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal69 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal69Column), Me.dt740_006.VarDimVal69Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal69Column), value, Me.dt740_006.VarDimVal69Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal69(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal69Column), Me.dt740_006.VarDimVal69Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod71 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod71Column), Me.dt740_006.VarDimCod71Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod71Column), value, Me.dt740_006.VarDimCod71Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal71 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal71Column), Me.dt740_006.VarDimVal71Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal71Column), value, Me.dt740_006.VarDimVal71Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal71Column), Me.dt740_006.VarDimVal71Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod75 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod75Column), Me.dt740_006.VarDimCod75Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod75Column), value, Me.dt740_006.VarDimCod75Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal75 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal75Column), Me.dt740_006.VarDimVal75Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal75Column), value, Me.dt740_006.VarDimVal75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal75Column), Me.dt740_006.VarDimVal75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod76 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod76Column), Me.dt740_006.VarDimCod76Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod76Column), value, Me.dt740_006.VarDimCod76Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal76 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal76Column), Me.dt740_006.VarDimVal76Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal76Column), value, Me.dt740_006.VarDimVal76Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal76(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal76Column), Me.dt740_006.VarDimVal76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod77 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod77Column), Me.dt740_006.VarDimCod77Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod77Column), value, Me.dt740_006.VarDimCod77Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal77 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal77Column), Me.dt740_006.VarDimVal77Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal77Column), value, Me.dt740_006.VarDimVal77Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal77(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal77Column), Me.dt740_006.VarDimVal77Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod79 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod79Column), Me.dt740_006.VarDimCod79Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod79Column), value, Me.dt740_006.VarDimCod79Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal79 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal79Column), Me.dt740_006.VarDimVal79Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal79Column), value, Me.dt740_006.VarDimVal79Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal79(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal79Column), Me.dt740_006.VarDimVal79Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod80 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod80Column), Me.dt740_006.VarDimCod80Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod80Column), value, Me.dt740_006.VarDimCod80Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal80 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal80Column), Me.dt740_006.VarDimVal80Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal80Column), value, Me.dt740_006.VarDimVal80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal80(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal80Column), Me.dt740_006.VarDimVal80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod82 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod82Column), Me.dt740_006.VarDimCod82Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod82Column), value, Me.dt740_006.VarDimCod82Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal82 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal82Column), Me.dt740_006.VarDimVal82Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal82Column), value, Me.dt740_006.VarDimVal82Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal82(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal82Column), Me.dt740_006.VarDimVal82Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod83 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod83Column), Me.dt740_006.VarDimCod83Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod83Column), value, Me.dt740_006.VarDimCod83Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal83 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal83Column), Me.dt740_006.VarDimVal83Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal83Column), value, Me.dt740_006.VarDimVal83Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal83(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal83Column), Me.dt740_006.VarDimVal83Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod85 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod85Column), Me.dt740_006.VarDimCod85Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod85Column), value, Me.dt740_006.VarDimCod85Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal85 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal85Column), Me.dt740_006.VarDimVal85Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal85Column), value, Me.dt740_006.VarDimVal85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal85Column), Me.dt740_006.VarDimVal85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod86 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod86Column), Me.dt740_006.VarDimCod86Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod86Column), value, Me.dt740_006.VarDimCod86Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal86 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal86Column), Me.dt740_006.VarDimVal86Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimVal86Column), value, Me.dt740_006.VarDimVal86Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal86(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarDimVal86Column), Me.dt740_006.VarDimVal86Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod89 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarDimCod89Column), Me.dt740_006.VarDimCod89Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarDimCod89Column), value, Me.dt740_006.VarDimCod89Column.ColumnName)
            End Set
        End Property
        
    End Class

End Class
