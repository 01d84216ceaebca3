Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_009Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtF24_009 As _F24_009DataTable
        
        Public Property AnnoConsCre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_009.AnnoConsCreColumn), Me.dtF24_009.AnnoConsCreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_009.AnnoConsCreColumn), value, Me.dtF24_009.AnnoConsCreColumn.ColumnName)
            End Set
        End Property
        
        Public Property CreUtiVer() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_009.CreUtiVerColumn), Me.dtF24_009.CreUtiVerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_009.CreUtiVerColumn), value, Me.dtF24_009.CreUtiVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreUtiVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_009.CreUtiVerColumn), Me.dtF24_009.CreUtiVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrimConsCre() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_009.TrimConsCreColumn), Me.dtF24_009.TrimConsCreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_009.TrimConsCreColumn), value, Me.dtF24_009.TrimConsCreColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_009.Sys_NumArcColumn), Me.dtF24_009.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_009.Sys_NumArcColumn), value, Me.dtF24_009.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Storico() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_009.Sys_StoricoColumn), Me.dtF24_009.Sys_StoricoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_009.Sys_StoricoColumn), value, Me.dtF24_009.Sys_StoricoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtF24_009.Sys_IdentityColumn), Me.dtF24_009.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dtF24_009.Sys_IdentityColumn), value, Me.dtF24_009.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtF24_009.Sys_NumDicColumn), Me.dtF24_009.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dtF24_009.Sys_NumDicColumn), value, Me.dtF24_009.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property _F24_001RowParent() As _F24_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("F24_001F24_009")),_F24_001Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("F24_001F24_009"))
            End Set
        End Property
    End Class
    
End Class
