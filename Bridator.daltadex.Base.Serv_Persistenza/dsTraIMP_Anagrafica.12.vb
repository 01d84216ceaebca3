' Gives each _IMP_088 row typed get and set access to its parent _IMP_001Row through the relation
' named IMP_001IMP_088.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase
    
    Partial Public Class _IMP_088Row
        Inherits DataRowBase
        
        Public Property [_IMP_001RowParent]() As _IMP_001Row
            Get
                ' Returns Nothing when this row has no parent.
                Return DirectCast(Me.GetParentRow(Me.Table.ParentRelations("IMP_001IMP_088")),_IMP_001Row)
            End Get
            Set
                ' Copies the parent's key values into this row's linking columns.
                Me.SetParentRow(Value, Me.Table.ParentRelations("IMP_001IMP_088"))
            End Set
        End Property
    End Class
End Class
