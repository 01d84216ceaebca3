Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property DatVarArch26PR() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.DatVarArch26PRColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.DatVarArch26PRColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.DatVarArch26PRColumn), objValue) Then Me(Me.dtIVA_088.DatVarArch26PRColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.DatVarArch26PRColumn)
                Me.SetField(objValue, value, dtIVA_088.DatVarArch26PRColumn.ColumnName)
                Me(Me.dtIVA_088.DatVarArch26PRColumn) = objValue
            End Set
        End Property
        
        Public Property OraVarArch26PR() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.OraVarArch26PRColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.OraVarArch26PRColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.OraVarArch26PRColumn), objValue) Then Me(Me.dtIVA_088.OraVarArch26PRColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.OraVarArch26PRColumn)
                Me.SetField(objValue, value, dtIVA_088.OraVarArch26PRColumn.ColumnName)
                Me(Me.dtIVA_088.OraVarArch26PRColumn) = objValue
            End Set
        End Property
        
        Public Property SiglaOpArch26PR() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.SiglaOpArch26PRColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.SiglaOpArch26PRColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.SiglaOpArch26PRColumn), objValue) Then Me(Me.dtIVA_088.SiglaOpArch26PRColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.SiglaOpArch26PRColumn)
                Me.SetField(objValue, value, dtIVA_088.SiglaOpArch26PRColumn.ColumnName)
                Me(Me.dtIVA_088.SiglaOpArch26PRColumn) = objValue
            End Set
        End Property
        
        Public Property PubblicaModIva() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.PubblicaModIvaColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.PubblicaModIvaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.PubblicaModIvaColumn), objValue) Then Me(Me.dtIVA_088.PubblicaModIvaColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.PubblicaModIvaColumn)
                Me.SetField(objValue, value, dtIVA_088.PubblicaModIvaColumn.ColumnName)
                Me(Me.dtIVA_088.PubblicaModIvaColumn) = objValue
            End Set
        End Property
        
        Public Property NotificaModIva() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.NotificaModIvaColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.NotificaModIvaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.NotificaModIvaColumn), objValue) Then Me(Me.dtIVA_088.NotificaModIvaColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.NotificaModIvaColumn)
                Me.SetField(objValue, value, dtIVA_088.NotificaModIvaColumn.ColumnName)
                Me(Me.dtIVA_088.NotificaModIvaColumn) = objValue
            End Set
        End Property
        
        Public Property PubblicaModIva26PR() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.PubblicaModIva26PRColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.PubblicaModIva26PRColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.PubblicaModIva26PRColumn), objValue) Then Me(Me.dtIVA_088.PubblicaModIva26PRColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.PubblicaModIva26PRColumn)
                Me.SetField(objValue, value, dtIVA_088.PubblicaModIva26PRColumn.ColumnName)
                Me(Me.dtIVA_088.PubblicaModIva26PRColumn) = objValue
            End Set
        End Property
        
        Public Property NotificaModIva26PR() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.NotificaModIva26PRColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.NotificaModIva26PRColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.NotificaModIva26PRColumn), objValue) Then Me(Me.dtIVA_088.NotificaModIva26PRColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.NotificaModIva26PRColumn)
                Me.SetField(objValue, value, dtIVA_088.NotificaModIva26PRColumn.ColumnName)
                Me(Me.dtIVA_088.NotificaModIva26PRColumn) = objValue
            End Set
        End Property
        
        Public Property AccettProp() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.AccettPropColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.AccettPropColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.AccettPropColumn), objValue) Then Me(Me.dtIVA_088.AccettPropColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.AccettPropColumn)
                Me.SetField(objValue, value, dtIVA_088.AccettPropColumn.ColumnName)
                Me(Me.dtIVA_088.AccettPropColumn) = objValue
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.Sys_NumArcColumn)
                Dim result As Object = Me.GetFieldString(objValue, dtIVA_088.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.Sys_NumArcColumn), objValue) Then Me(Me.dtIVA_088.Sys_NumArcColumn) = objValue
                Return CType(result,String)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.Sys_NumArcColumn)
                Me.SetField(objValue, value, dtIVA_088.Sys_NumArcColumn.ColumnName)
                Me(Me.dtIVA_088.Sys_NumArcColumn) = objValue
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.Sys_IdentityColumn)
                Dim result As Object = Me.GetFieldInt(objValue, dtIVA_088.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.Sys_IdentityColumn), objValue) Then Me(Me.dtIVA_088.Sys_IdentityColumn) = objValue
                Return CType(result,Integer)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.Sys_IdentityColumn)
                Me.SetField(objValue, value, dtIVA_088.Sys_IdentityColumn.ColumnName)
                Me(Me.dtIVA_088.Sys_IdentityColumn) = objValue
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim objValue As Object = Me(Me.dtIVA_088.Sys_NumDicColumn)
                Dim result As Object = Me.GetFieldInt(objValue, dtIVA_088.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtIVA_088.Sys_NumDicColumn), objValue) Then Me(Me.dtIVA_088.Sys_NumDicColumn) = objValue
                Return CType(result,Integer)
            End Get
            Set
                Dim objValue As Object = Me(Me.dtIVA_088.Sys_NumDicColumn)
                Me.SetField(objValue, value, dtIVA_088.Sys_NumDicColumn.ColumnName)
                Me(Me.dtIVA_088.Sys_NumDicColumn) = objValue
            End Set
        End Property
        
        Public Property _IVA_001RowParent() As _IVA_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IVA_001IVA_088")),_IVA_001Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("IVA_001IVA_088"))
            End Set
        End Property
        
    End Class
    
End Class
