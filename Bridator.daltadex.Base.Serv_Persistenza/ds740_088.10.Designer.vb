Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System


Partial Public Class ds740_088
	Inherits DataSetBase

    Partial Public Class _740_088Row
        Inherits DataRowBase

        Public Property CompG_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompG_FColumn), dt740_088.CompG_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompG_FColumn), value, dt740_088.CompG_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompH_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompH_FColumn), dt740_088.CompH_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompH_FColumn), value, dt740_088.CompH_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompL_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompL_FColumn), dt740_088.CompL_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompL_FColumn), value, dt740_088.CompL_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompLC_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompLC_FColumn), dt740_088.CompLC_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompLC_FColumn), value, dt740_088.CompLC_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompM_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompM_FColumn), dt740_088.CompM_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompM_FColumn), value, dt740_088.CompM_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompN_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompN_FColumn), dt740_088.CompN_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompN_FColumn), value, dt740_088.CompN_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompNR_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompNR_FColumn), dt740_088.CompNR_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompNR_FColumn), value, dt740_088.CompNR_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompP_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompP_FColumn), dt740_088.CompP_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompP_FColumn), value, dt740_088.CompP_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompQ_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompQ_FColumn), dt740_088.CompQ_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompQ_FColumn), value, dt740_088.CompQ_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompR_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompR_FColumn), dt740_088.CompR_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompR_FColumn), value, dt740_088.CompR_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompS_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompS_FColumn), dt740_088.CompS_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompS_FColumn), value, dt740_088.CompS_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompT_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompT_FColumn), dt740_088.CompT_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompT_FColumn), value, dt740_088.CompT_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompU_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompU_FColumn), dt740_088.CompU_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompU_FColumn), value, dt740_088.CompU_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompV_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompV_FColumn), dt740_088.CompV_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompV_FColumn), value, dt740_088.CompV_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompW_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompW_FColumn), dt740_088.CompW_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompW_FColumn), value, dt740_088.CompW_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompX_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompX_FColumn), dt740_088.CompX_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompX_FColumn), value, dt740_088.CompX_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompCE_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompCE_FColumn), dt740_088.CompCE_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompCE_FColumn), value, dt740_088.CompCE_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompTR_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompTR_FColumn), dt740_088.CompTR_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompTR_FColumn), value, dt740_088.CompTR_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompLM_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompLM_FColumn), dt740_088.CompLM_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompLM_FColumn), value, dt740_088.CompLM_FColumn.ColumnName)
            End Set
        End Property
        Public Property CompDI_F() As String
            Get
                Return GetFieldString(Me(dt740_088.CompDI_FColumn), dt740_088.CompDI_FColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.CompDI_FColumn), value, dt740_088.CompDI_FColumn.ColumnName)
            End Set
        End Property
        Public Property NumIntSTS() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumIntSTSColumn), dt740_088.NumIntSTSColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumIntSTSColumn), value, dt740_088.NumIntSTSColumn.ColumnName)
            End Set
        End Property
        Public Property TipoStampa() As String
            Get
                Return GetFieldString(Me(dt740_088.TipoStampaColumn), dt740_088.TipoStampaColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.TipoStampaColumn), value, dt740_088.TipoStampaColumn.ColumnName)
            End Set
        End Property
        Public Property DisplaySt() As String
            Get
                Return GetFieldString(Me(dt740_088.DisplayStColumn), dt740_088.DisplayStColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.DisplayStColumn), value, dt740_088.DisplayStColumn.ColumnName)
            End Set
        End Property
        Public Property M740Impegno() As String
            Get
                Return GetFieldString(Me(dt740_088.M740ImpegnoColumn), dt740_088.M740ImpegnoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.M740ImpegnoColumn), value, dt740_088.M740ImpegnoColumn.ColumnName)
            End Set
        End Property
        Public Property NumBase() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumBaseColumn), dt740_088.NumBaseColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumBaseColumn), value, dt740_088.NumBaseColumn.ColumnName)
            End Set
        End Property
        Public Property NumTer() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumTerColumn), dt740_088.NumTerColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumTerColumn), value, dt740_088.NumTerColumn.ColumnName)
            End Set
        End Property
        Public Property NumFab() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumFabColumn), dt740_088.NumFabColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumFabColumn), value, dt740_088.NumFabColumn.ColumnName)
            End Set
        End Property
        Public Property NumC() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumCColumn), dt740_088.NumCColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumCColumn), value, dt740_088.NumCColumn.ColumnName)
            End Set
        End Property
        Public Property NumeroRighiC4() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumeroRighiC4Column), dt740_088.NumeroRighiC4Column.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumeroRighiC4Column), value, dt740_088.NumeroRighiC4Column.ColumnName)
            End Set
        End Property
        Public Property NumFam() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumFamColumn), dt740_088.NumFamColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumFamColumn), value, dt740_088.NumFamColumn.ColumnName)
            End Set
        End Property
        Public Property NumP() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumPColumn), dt740_088.NumPColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumPColumn), value, dt740_088.NumPColumn.ColumnName)
            End Set
        End Property
        Public Property NumV() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumVColumn), dt740_088.NumVColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumVColumn), value, dt740_088.NumVColumn.ColumnName)
            End Set
        End Property
        Public Property NumCR() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumCRColumn), dt740_088.NumCRColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumCRColumn), value, dt740_088.NumCRColumn.ColumnName)
            End Set
        End Property
        Public Property NumDI() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumDIColumn), dt740_088.NumDIColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumDIColumn), value, dt740_088.NumDIColumn.ColumnName)
            End Set
        End Property
        Public Property NumCR_IV_Ab() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumCR_IV_AbColumn), dt740_088.NumCR_IV_AbColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumCR_IV_AbColumn), value, dt740_088.NumCR_IV_AbColumn.ColumnName)
            End Set
        End Property
        Public Property NumCR_IV_Altri() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumCR_IV_AltriColumn), dt740_088.NumCR_IV_AltriColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumCR_IV_AltriColumn), value, dt740_088.NumCR_IV_AltriColumn.ColumnName)
            End Set
        End Property
        Public Property NumCR_V() As Short
            Get
                Return GetFieldShort(Me(dt740_088.NumCR_VColumn), dt740_088.NumCR_VColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.NumCR_VColumn), value, dt740_088.NumCR_VColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
