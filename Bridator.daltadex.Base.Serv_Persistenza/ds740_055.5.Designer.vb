Option Strict Off



Partial Public Class ds740_055
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_055Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_055.Sys_NumDicColumn), Me.dt740_055.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_055.Sys_NumDicColumn), value, Me.dt740_055.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
