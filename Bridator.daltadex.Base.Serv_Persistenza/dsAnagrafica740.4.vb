' Extends the dataset's _740_001Row with an integer Sys_Identity property, read and written
' through the base row's field helpers, and a lookup of related _740_088 child rows.
Partial Public Class dsAnagrafica740
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me.Item(Me.dt740_001.Sys_IdentityColumn), dt740_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me.Item(Me.dt740_001.Sys_IdentityColumn), value, dt740_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Function Get740_088Rows() As _740_088Row()
            ' Finds the child rows through the relation named "740_001740_088", then casts the
            ' result to a _740_088Row array.
            Return DirectCast(Me.GetChildRows(Me.Table.ChildRelations("740_001740_088")), _740_088Row())
        End Function

    End Class

End Class
