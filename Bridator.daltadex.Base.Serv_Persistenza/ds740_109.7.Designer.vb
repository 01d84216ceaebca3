Option Strict Off
Option Explicit On

Partial Public Class ds740_109
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_109Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_109.Sys_IdentityColumn), Me.dt740_109.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.Sys_IdentityColumn), value, Me.dt740_109.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_109.Sys_NumDicColumn), Me.dt740_109.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.Sys_NumDicColumn), value, Me.dt740_109.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
