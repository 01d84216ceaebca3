' Gives each _740_054Row of ds740_054 typed Integer properties for the Sys_Identity and Sys_NumDic
' columns, passing every read and write through the DataRowBase helpers.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_054
    Inherits DataSetBase

    Partial Public Class _740_054Row
        Inherits DataRowBase

        Public Property Sys_Identity() As Integer
            Get
                ' Hands GetFieldInt both the raw item and the column name, not just the value.
                Return MyBase.GetFieldInt(MyBase.Item(dt740_054.Sys_IdentityColumn), dt740_054.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(MyBase.Item(dt740_054.Sys_IdentityColumn), value, dt740_054.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_054.Sys_NumDicColumn), dt740_054.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Writes pair the column's item with its name, as the getter does.
                MyBase.SetField(MyBase.Item(dt740_054.Sys_NumDicColumn), value, dt740_054.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
