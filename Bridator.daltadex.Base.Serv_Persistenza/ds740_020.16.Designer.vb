Option Strict Off
Option Explicit On

Partial Public Class ds740_020
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_020Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ReddLavSport() As Long
            Get
                Dim column = dt740_020.ReddLavSportColumn
                Return Me.GetFieldlong(Me(column), dt740_020.ReddLavSportColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Dim column = dt740_020.ReddLavSportColumn
                Me.SetField(Me(column), value, dt740_020.ReddLavSportColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddLavSport(bolNegative As Boolean) As Long
            Get
                Dim column = dt740_020.ReddLavSportColumn
                Return Me.GetFieldlong(Me(column), dt740_020.ReddLavSportColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BaseImpSost() As Long
            Get
                Dim column = dt740_020.BaseImpSostColumn
                Return Me.GetFieldlong(Me(column), dt740_020.BaseImpSostColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Dim column = dt740_020.BaseImpSostColumn
                Me.SetField(Me(column), value, dt740_020.BaseImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BaseImpSost(bolNegative As Boolean) As Long
            Get
                Dim column = dt740_020.BaseImpSostColumn
                Return Me.GetFieldlong(Me(column), dt740_020.BaseImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim column = dt740_020.Sys_NumArcColumn
                Return Me.GetFieldString(Me(column), dt740_020.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                Dim column = dt740_020.Sys_NumArcColumn
                Me.SetField(Me(column), value, dt740_020.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim column = dt740_020.Sys_IdentityColumn
                Return Me.GetFieldInt(Me(column), dt740_020.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                Dim column = dt740_020.Sys_IdentityColumn
                Me.SetField(Me(column), value, dt740_020.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim column = dt740_020.Sys_NumDicColumn
                Return Me.GetFieldInt(Me(column), dt740_020.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                Dim column = dt740_020.Sys_NumDicColumn
                Me.SetField(Me(column), value, dt740_020.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
