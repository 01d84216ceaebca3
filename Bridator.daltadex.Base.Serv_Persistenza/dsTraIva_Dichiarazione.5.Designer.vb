Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_011Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property RicPresIIPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.RicPresIIPerPrecColumn), Me.dtIVA_011.RicPresIIPerPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.RicPresIIPerPrecColumn), value, Me.dtIVA_011.RicPresIIPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicPresIIPerPrec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.RicPresIIPerPrecColumn), Me.dtIVA_011.RicPresIIPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NoAdeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.NoAdegColumn), Me.dtIVA_011.NoAdegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_011.NoAdegColumn), value, Me.dtIVA_011.NoAdegColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoAdegIPerPrec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.NoAdegIPerPrecColumn), Me.dtIVA_011.NoAdegIPerPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_011.NoAdegIPerPrecColumn), value, Me.dtIVA_011.NoAdegIPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoAdegIIPerPrec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.NoAdegIIPerPrecColumn), Me.dtIVA_011.NoAdegIIPerPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_011.NoAdegIIPerPrecColumn), value, Me.dtIVA_011.NoAdegIIPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Property VolAffPerCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.VolAffPerCorrColumn), Me.dtIVA_011.VolAffPerCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.VolAffPerCorrColumn), value, Me.dtIVA_011.VolAffPerCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VolAffPerCorr(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.VolAffPerCorrColumn), Me.dtIVA_011.VolAffPerCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VolAffIPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.VolAffIPerPrecColumn), Me.dtIVA_011.VolAffIPerPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.VolAffIPerPrecColumn), value, Me.dtIVA_011.VolAffIPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VolAffIPerPrec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.VolAffIPerPrecColumn), Me.dtIVA_011.VolAffIPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VolAffIIPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.VolAffIIPerPrecColumn), Me.dtIVA_011.VolAffIIPerPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.VolAffIIPerPrecColumn), value, Me.dtIVA_011.VolAffIIPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VolAffIIPerPrec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.VolAffIIPerPrecColumn), Me.dtIVA_011.VolAffIIPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RipSezVer() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.RipSezVerColumn), Me.dtIVA_011.RipSezVerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_011.RipSezVerColumn), value, Me.dtIVA_011.RipSezVerColumn.ColumnName)
            End Set
        End Property
        
        Public Property Flag_VolAffPerCorr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.Flag_VolAffPerCorrColumn), Me.dtIVA_011.Flag_VolAffPerCorrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_011.Flag_VolAffPerCorrColumn), value, Me.dtIVA_011.Flag_VolAffPerCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Property F24_Studi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F24_StudiColumn), Me.dtIVA_011.F24_StudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.F24_StudiColumn), value, Me.dtIVA_011.F24_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F24_Studi(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F24_StudiColumn), Me.dtIVA_011.F24_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F25_Studi_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c1Column), Me.dtIVA_011.F25_Studi_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.F25_Studi_c1Column), value, Me.dtIVA_011.F25_Studi_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F25_Studi_c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c1Column), Me.dtIVA_011.F25_Studi_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F25_Studi_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c2Column), Me.dtIVA_011.F25_Studi_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.F25_Studi_c2Column), value, Me.dtIVA_011.F25_Studi_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F25_Studi_c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c2Column), Me.dtIVA_011.F25_Studi_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F25_Studi_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c3Column), Me.dtIVA_011.F25_Studi_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.F25_Studi_c3Column), value, Me.dtIVA_011.F25_Studi_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F25_Studi_c3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c3Column), Me.dtIVA_011.F25_Studi_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F26_Studi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F26_StudiColumn), Me.dtIVA_011.F26_StudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.F26_StudiColumn), value, Me.dtIVA_011.F26_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F26_Studi(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F26_StudiColumn), Me.dtIVA_011.F26_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F27_Studi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F27_StudiColumn), Me.dtIVA_011.F27_StudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.F27_StudiColumn), value, Me.dtIVA_011.F27_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F27_Studi(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.F27_StudiColumn), Me.dtIVA_011.F27_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.Sys_NumArcColumn), Me.dtIVA_011.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_011.Sys_NumArcColumn), value, Me.dtIVA_011.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_011.Sys_IdentityColumn), Me.dtIVA_011.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dtIVA_011.Sys_IdentityColumn), value, Me.dtIVA_011.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_011.Sys_NumDicColumn), Me.dtIVA_011.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dtIVA_011.Sys_NumDicColumn), value, Me.dtIVA_011.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property S2A_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.S2A_c1Column), Me.dtIVA_011.S2A_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.S2A_c1Column), value, Me.dtIVA_011.S2A_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S2A_c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.S2A_c1Column), Me.dtIVA_011.S2A_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1_Art8bis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_Art8bisColumn), Me.dtIVA_011.Ac1_Art8bisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.Ac1_Art8bisColumn), value, Me.dtIVA_011.Ac1_Art8bisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1_Art8bis(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_Art8bisColumn), Me.dtIVA_011.Ac1_Art8bisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2_Art8bis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_Art8bisColumn), Me.dtIVA_011.Ac2_Art8bisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.Ac2_Art8bisColumn), value, Me.dtIVA_011.Ac2_Art8bisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2_Art8bis(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_Art8bisColumn), Me.dtIVA_011.Ac2_Art8bisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac3_Art8bis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_Art8bisColumn), Me.dtIVA_011.Ac3_Art8bisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.Ac3_Art8bisColumn), value, Me.dtIVA_011.Ac3_Art8bisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac3_Art8bis(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_Art8bisColumn), Me.dtIVA_011.Ac3_Art8bisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Med_Art8bis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Med_Art8bisColumn), Me.dtIVA_011.Med_Art8bisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_011.Med_Art8bisColumn), value, Me.dtIVA_011.Med_Art8bisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Med_Art8bis(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Med_Art8bisColumn), Me.dtIVA_011.Med_Art8bisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property _IVA_001RowParent() As _IVA_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IVA_001IVA_011")), _IVA_001Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("IVA_001IVA_011"))
            End Set
        End Property
        
    End Class
    
End Class
