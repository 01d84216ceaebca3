Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumUSezI() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumUSezIColumn), Me.dt740_088.NumUSezIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumUSezIColumn), value, Me.dt740_088.NumUSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumUSezIIIA() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumUSezIIIAColumn), Me.dt740_088.NumUSezIIIAColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumUSezIIIAColumn), value, Me.dt740_088.NumUSezIIIAColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumUSezIIIB() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumUSezIIIBColumn), Me.dt740_088.NumUSezIIIBColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumUSezIIIBColumn), value, Me.dt740_088.NumUSezIIIBColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumUSezIIIC_3() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumUSezIIIC_3Column), Me.dt740_088.NumUSezIIIC_3Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumUSezIIIC_3Column), value, Me.dt740_088.NumUSezIIIC_3Column.ColumnName)
            End Set
        End Property
        
        Public Property NumUSezIIIC_4() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumUSezIIIC_4Column), Me.dt740_088.NumUSezIIIC_4Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumUSezIIIC_4Column), value, Me.dt740_088.NumUSezIIIC_4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumUSezIIIC_5() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumUSezIIIC_5Column), Me.dt740_088.NumUSezIIIC_5Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumUSezIIIC_5Column), value, Me.dt740_088.NumUSezIIIC_5Column.ColumnName)
            End Set
        End Property
        
        Public Property NumW() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumWColumn), Me.dt740_088.NumWColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumWColumn), value, Me.dt740_088.NumWColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumAC() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumACColumn), Me.dt740_088.NumACColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumACColumn), value, Me.dt740_088.NumACColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumFC() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumFCColumn), Me.dt740_088.NumFCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumFCColumn), value, Me.dt740_088.NumFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCE() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumCEColumn), Me.dt740_088.NumCEColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumCEColumn), value, Me.dt740_088.NumCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCESezI() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumCESezIColumn), Me.dt740_088.NumCESezIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumCESezIColumn), value, Me.dt740_088.NumCESezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCESezI_B() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumCESezI_BColumn), Me.dt740_088.NumCESezI_BColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumCESezI_BColumn), value, Me.dt740_088.NumCESezI_BColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCESezII() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumCESezIIColumn), Me.dt740_088.NumCESezIIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumCESezIIColumn), value, Me.dt740_088.NumCESezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCESezII_B() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumCESezII_BColumn), Me.dt740_088.NumCESezII_BColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumCESezII_BColumn), value, Me.dt740_088.NumCESezII_BColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCESezII_C() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumCESezII_CColumn), Me.dt740_088.NumCESezII_CColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumCESezII_CColumn), value, Me.dt740_088.NumCESezII_CColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumTR() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumTRColumn), Me.dt740_088.NumTRColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumTRColumn), value, Me.dt740_088.NumTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumLM() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumLMColumn), Me.dt740_088.NumLMColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumLMColumn), value, Me.dt740_088.NumLMColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModFam() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumModFamColumn), Me.dt740_088.NumModFamColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumModFamColumn), value, Me.dt740_088.NumModFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModP() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumModPColumn), Me.dt740_088.NumModPColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumModPColumn), value, Me.dt740_088.NumModPColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModLC() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumModLCColumn), Me.dt740_088.NumModLCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumModLCColumn), value, Me.dt740_088.NumModLCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModNR() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumModNRColumn), Me.dt740_088.NumModNRColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumModNRColumn), value, Me.dt740_088.NumModNRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCP() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumCPColumn), Me.dt740_088.NumCPColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumCPColumn), value, Me.dt740_088.NumCPColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_Fam() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_FamColumn), Me.dt740_088.NumIns_FamColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_FamColumn), value, Me.dt740_088.NumIns_FamColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Fam(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_FamColumn), Me.dt740_088.NumIns_FamColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_Ter() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TerColumn), Me.dt740_088.NumIns_TerColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_TerColumn), value, Me.dt740_088.NumIns_TerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Ter(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TerColumn), Me.dt740_088.NumIns_TerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_Fab() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_FabColumn), Me.dt740_088.NumIns_FabColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_FabColumn), value, Me.dt740_088.NumIns_FabColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Fab(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_FabColumn), Me.dt740_088.NumIns_FabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumRighiRACont() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiRAContColumn), Me.dt740_088.NumRighiRAContColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumRighiRAContColumn), value, Me.dt740_088.NumRighiRAContColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiRBCont() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiRBContColumn), Me.dt740_088.NumRighiRBContColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumRighiRBContColumn), value, Me.dt740_088.NumRighiRBContColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_Part() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_PartColumn), Me.dt740_088.NumIns_PartColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_PartColumn), value, Me.dt740_088.NumIns_PartColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Part(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_PartColumn), Me.dt740_088.NumIns_PartColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_PartII() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_PartIIColumn), Me.dt740_088.NumIns_PartIIColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_PartIIColumn), value, Me.dt740_088.NumIns_PartIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_PartII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_PartIIColumn), Me.dt740_088.NumIns_PartIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RR_Art() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RR_ArtColumn), Me.dt740_088.NumIns_RR_ArtColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_RR_ArtColumn), value, Me.dt740_088.NumIns_RR_ArtColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RR_Art(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RR_ArtColumn), Me.dt740_088.NumIns_RR_ArtColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RR_Prof() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RR_ProfColumn), Me.dt740_088.NumIns_RR_ProfColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_RR_ProfColumn), value, Me.dt740_088.NumIns_RR_ProfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RR_Prof(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RR_ProfColumn), Me.dt740_088.NumIns_RR_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RW() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RWColumn), Me.dt740_088.NumIns_RWColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_RWColumn), value, Me.dt740_088.NumIns_RWColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
