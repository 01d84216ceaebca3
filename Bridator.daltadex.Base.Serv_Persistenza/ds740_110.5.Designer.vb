Partial Public Class ds740_110
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_110Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property Filler01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.Filler01Column), Me.dt740_110.Filler01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.Filler01Column), value, Me.dt740_110.Filler01Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.Filler01Column), Me.dt740_110.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Filler02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.Filler02Column), Me.dt740_110.Filler02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.Filler02Column), value, Me.dt740_110.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.Filler02Column), Me.dt740_110.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagCredACEInn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_110.FlagCredACEInnColumn), Me.dt740_110.FlagCredACEInnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.FlagCredACEInnColumn), value, Me.dt740_110.FlagCredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property CredACEInn() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.CredACEInnColumn), Me.dt740_110.CredACEInnColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.CredACEInnColumn), value, Me.dt740_110.CredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.CredACEInnColumn), Me.dt740_110.CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CredACEInnDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.CredACEInnDiCuiColumn), Me.dt740_110.CredACEInnDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.CredACEInnDiCuiColumn), value, Me.dt740_110.CredACEInnDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CredACEInnDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.CredACEInnDiCuiColumn), Me.dt740_110.CredACEInnDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RecuperoZES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.RecuperoZESColumn), Me.dt740_110.RecuperoZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.RecuperoZESColumn), value, Me.dt740_110.RecuperoZESColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RecuperoZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.RecuperoZESColumn), Me.dt740_110.RecuperoZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RecuperoZESDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.RecuperoZESDiCuiColumn), Me.dt740_110.RecuperoZESDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.RecuperoZESDiCuiColumn), value, Me.dt740_110.RecuperoZESDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RecuperoZESDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.RecuperoZESDiCuiColumn), Me.dt740_110.RecuperoZESDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property ReddAgeZES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.ReddAgeZESColumn), Me.dt740_110.ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.ReddAgeZESColumn), value, Me.dt740_110.ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.ReddAgeZESColumn), Me.dt740_110.ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property ReddAgeZESDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.ReddAgeZESDiCuiColumn), Me.dt740_110.ReddAgeZESDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.ReddAgeZESDiCuiColumn), value, Me.dt740_110.ReddAgeZESDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ReddAgeZESDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.ReddAgeZESDiCuiColumn), Me.dt740_110.ReddAgeZESDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Redd_Rid() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.Redd_RidColumn), Me.dt740_110.Redd_RidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.Redd_RidColumn), value, Me.dt740_110.Redd_RidColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Redd_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.Redd_RidColumn), Me.dt740_110.Redd_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property QuoteColl_IrpefPf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.QuoteColl_IrpefPfColumn), Me.dt740_110.QuoteColl_IrpefPfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.QuoteColl_IrpefPfColumn), value, Me.dt740_110.QuoteColl_IrpefPfColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property QuoteColl_IrpefPf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.QuoteColl_IrpefPfColumn), Me.dt740_110.QuoteColl_IrpefPfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property D16Impr_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.D16Impr_IresColumn), Me.dt740_110.D16Impr_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.D16Impr_IresColumn), value, Me.dt740_110.D16Impr_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property D16Impr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.D16Impr_IresColumn), Me.dt740_110.D16Impr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PerdAnno_Rid() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.PerdAnno_RidColumn), Me.dt740_110.PerdAnno_RidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.PerdAnno_RidColumn), value, Me.dt740_110.PerdAnno_RidColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerdAnno_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.PerdAnno_RidColumn), Me.dt740_110.PerdAnno_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PerPiena_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.PerPiena_IresColumn), Me.dt740_110.PerPiena_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.PerPiena_IresColumn), value, Me.dt740_110.PerPiena_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.PerPiena_IresColumn), Me.dt740_110.PerPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property DiCui_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.DiCui_IresColumn), Me.dt740_110.DiCui_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.DiCui_IresColumn), value, Me.dt740_110.DiCui_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property DiCui_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.DiCui_IresColumn), Me.dt740_110.DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PerdImp_Rid() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.PerdImp_RidColumn), Me.dt740_110.PerdImp_RidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.PerdImp_RidColumn), value, Me.dt740_110.PerdImp_RidColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerdImp_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.PerdImp_RidColumn), Me.dt740_110.PerdImp_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RedRid_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.RedRid_IresColumn), Me.dt740_110.RedRid_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.RedRid_IresColumn), value, Me.dt740_110.RedRid_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RedRid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_110.RedRid_IresColumn), Me.dt740_110.RedRid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModZES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_110.NumModZESColumn), Me.dt740_110.NumModZESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.NumModZESColumn), value, Me.dt740_110.NumModZESColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_110.Sys_NumArcColumn), Me.dt740_110.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.Sys_NumArcColumn), value, Me.dt740_110.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_110.Sys_IdentityColumn), Me.dt740_110.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.Sys_IdentityColumn), value, Me.dt740_110.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_110.Sys_NumDicColumn), Me.dt740_110.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_110.Sys_NumDicColumn), value, Me.dt740_110.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
