Partial Public Class dsTraIMP_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_280Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIMP_280 As _IMP_280DataTable
        
        Public ReadOnly Property [AccTFRFondi](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.AccTFRFondiColumn), Me.dtIMP_280.AccTFRFondiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [EsenteIva]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_280.EsenteIvaColumn), Me.dtIMP_280.EsenteIvaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_280.EsenteIvaColumn), value, Me.dtIMP_280.EsenteIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property [VolAff]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.VolAffColumn), Me.dtIMP_280.VolAffColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.VolAffColumn), value, Me.dtIMP_280.VolAffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [VolAff](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.VolAffColumn), Me.dtIMP_280.VolAffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [AltreOp]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.AltreOpColumn), Me.dtIMP_280.AltreOpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.AltreOpColumn), value, Me.dtIMP_280.AltreOpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [AltreOp](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.AltreOpColumn), Me.dtIMP_280.AltreOpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [Iva]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IvaColumn), Me.dtIMP_280.IvaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.IvaColumn), value, Me.dtIMP_280.IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Iva](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IvaColumn), Me.dtIMP_280.IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [IvaDiCuiAnniPrec]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IvaDiCuiAnniPrecColumn), Me.dtIMP_280.IvaDiCuiAnniPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.IvaDiCuiAnniPrecColumn), value, Me.dtIMP_280.IvaDiCuiAnniPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [IvaDiCuiAnniPrec](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IvaDiCuiAnniPrecColumn), Me.dtIMP_280.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [IvaDiCuiAnnoCorr]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IvaDiCuiAnnoCorrColumn), Me.dtIMP_280.IvaDiCuiAnnoCorrColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.IvaDiCuiAnnoCorrColumn), value, Me.dtIMP_280.IvaDiCuiAnnoCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [IvaDiCuiAnnoCorr](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IvaDiCuiAnnoCorrColumn), Me.dtIMP_280.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [IvaIntrattenimento]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IvaIntrattenimentoColumn), Me.dtIMP_280.IvaIntrattenimentoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.IvaIntrattenimentoColumn), value, Me.dtIMP_280.IvaIntrattenimentoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [IvaIntrattenimento](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IvaIntrattenimentoColumn), Me.dtIMP_280.IvaIntrattenimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [AltraIva]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.AltraIvaColumn), Me.dtIMP_280.AltraIvaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.AltraIvaColumn), value, Me.dtIMP_280.AltraIvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [AltraIva](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.AltraIvaColumn), Me.dtIMP_280.AltraIvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [F32_StudiB]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.F32_StudiBColumn), Me.dtIMP_280.F32_StudiBColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.F32_StudiBColumn), value, Me.dtIMP_280.F32_StudiBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [F32_StudiB](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.F32_StudiBColumn), Me.dtIMP_280.F32_StudiBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [F35_StudiC]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.F35_StudiCColumn), Me.dtIMP_280.F35_StudiCColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.F35_StudiCColumn), value, Me.dtIMP_280.F35_StudiCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [F35_StudiC](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.F35_StudiCColumn), Me.dtIMP_280.F35_StudiCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [SplitPayment]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.SplitPaymentColumn), Me.dtIMP_280.SplitPaymentColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.SplitPaymentColumn), value, Me.dtIMP_280.SplitPaymentColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [SplitPayment](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.SplitPaymentColumn), Me.dtIMP_280.SplitPaymentColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [IntCanoniImm_Tot]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IntCanoniImm_TotColumn), Me.dtIMP_280.IntCanoniImm_TotColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.IntCanoniImm_TotColumn), value, Me.dtIMP_280.IntCanoniImm_TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [IntCanoniImm_Tot](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IntCanoniImm_TotColumn), Me.dtIMP_280.IntCanoniImm_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [IntCanoniMat_Tot]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IntCanoniMat_TotColumn), Me.dtIMP_280.IntCanoniMat_TotColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.IntCanoniMat_TotColumn), value, Me.dtIMP_280.IntCanoniMat_TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [IntCanoniMat_Tot](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IntCanoniMat_TotColumn), Me.dtIMP_280.IntCanoniMat_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [IntCanoniImm_Ded]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IntCanoniImm_DedColumn), Me.dtIMP_280.IntCanoniImm_DedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.IntCanoniImm_DedColumn), value, Me.dtIMP_280.IntCanoniImm_DedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [IntCanoniImm_Ded](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IntCanoniImm_DedColumn), Me.dtIMP_280.IntCanoniImm_DedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [IntCanoniMat_Ded]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IntCanoniMat_DedColumn), Me.dtIMP_280.IntCanoniMat_DedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.IntCanoniMat_DedColumn), value, Me.dtIMP_280.IntCanoniMat_DedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [IntCanoniMat_Ded](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.IntCanoniMat_DedColumn), Me.dtIMP_280.IntCanoniMat_DedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [TotCompPosNeg]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.TotCompPosNegColumn), Me.dtIMP_280.TotCompPosNegColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.TotCompPosNegColumn), value, Me.dtIMP_280.TotCompPosNegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [TotCompPosNeg](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.TotCompPosNegColumn), Me.dtIMP_280.TotCompPosNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [Sys_NumArc]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_280.Sys_NumArcColumn), Me.dtIMP_280.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_280.Sys_NumArcColumn), value, Me.dtIMP_280.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property [Sys_Identity]() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIMP_280.Sys_IdentityColumn), Me.dtIMP_280.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dtIMP_280.Sys_IdentityColumn), value, Me.dtIMP_280.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property [Sys_NumDic]() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIMP_280.Sys_NumDicColumn), Me.dtIMP_280.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dtIMP_280.Sys_NumDicColumn), value, Me.dtIMP_280.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property [Sopravv_NoRateizz]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.Sopravv_NoRateizzColumn), Me.dtIMP_280.Sopravv_NoRateizzColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_280.Sopravv_NoRateizzColumn), value, Me.dtIMP_280.Sopravv_NoRateizzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Sopravv_NoRateizz](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_280.Sopravv_NoRateizzColumn), Me.dtIMP_280.Sopravv_NoRateizzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [_IMP_072RowParent]() As _IMP_072Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IMP_072IMP_280")),_IMP_072Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("IMP_072IMP_280"))
            End Set
        End Property
        
    End Class
    
End Class
