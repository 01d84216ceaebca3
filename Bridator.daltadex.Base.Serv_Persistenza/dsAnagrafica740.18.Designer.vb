Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumS_RighiS494() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS494Column), Me.dt740_088.NumS_RighiS494Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_RighiS494Column), value, Me.dt740_088.NumS_RighiS494Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RR_sezIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RR_sezIIIColumn), Me.dt740_088.NumIns_RR_sezIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RR_sezIIIColumn), value, Me.dt740_088.NumIns_RR_sezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RR_sezIII(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RR_sezIIIColumn), Me.dt740_088.NumIns_RR_sezIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumTSezIX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumTSezIXColumn), Me.dt740_088.NumTSezIXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumTSezIXColumn), value, Me.dt740_088.NumTSezIXColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndiceISA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_088.IndiceISAColumn), Me.dt740_088.IndiceISAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.IndiceISAColumn), value, Me.dt740_088.IndiceISAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IndiceISA(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_088.IndiceISAColumn), Me.dt740_088.IndiceISAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MediaIndISA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_088.MediaIndISAColumn), Me.dt740_088.MediaIndISAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.MediaIndISAColumn), value, Me.dt740_088.MediaIndISAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MediaIndISA(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_088.MediaIndISAColumn), Me.dt740_088.MediaIndISAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RC17() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumIns_RC17Column), Me.dt740_088.NumIns_RC17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RC17Column), value, Me.dt740_088.NumIns_RC17Column.ColumnName)
            End Set
        End Property
        
        Public Property LasDelega() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasDelegaColumn), Me.dt740_088.LasDelegaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasDelegaColumn), value, Me.dt740_088.LasDelegaColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasRifiuto() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasRifiutoColumn), Me.dt740_088.LasRifiutoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasRifiutoColumn), value, Me.dt740_088.LasRifiutoColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasDelegaSucc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasDelegaSuccColumn), Me.dt740_088.LasDelegaSuccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasDelegaSuccColumn), value, Me.dt740_088.LasDelegaSuccColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasRifiutoSucc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasRifiutoSuccColumn), Me.dt740_088.LasRifiutoSuccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasRifiutoSuccColumn), value, Me.dt740_088.LasRifiutoSuccColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Sys_NumArcColumn), Me.dt740_088.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Sys_NumArcColumn), value, Me.dt740_088.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_088.Sys_IdentityColumn), Me.dt740_088.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Sys_IdentityColumn), value, Me.dt740_088.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_088.Sys_NumDicColumn), Me.dt740_088.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Sys_NumDicColumn), value, Me.dt740_088.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property _740_001RowParent() As _740_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("740_001740_088")),_740_001Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("740_001740_088"))
            End Set
        End Property
        
    End Class
    
End Class
