Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.ConstanteGlobaliParamForm

Partial Public Class ds740_055

    Inherits DataSetBase

    Partial Public Class _740_055Row
        Inherits DataRowBase

        Private dt740_055 As _740_055DataTable

        Public Property ChiavePadreCustom As String
            Get
                Return GetFieldString(Me(dt740_055.ChiavePadreCustomColumn), dt740_055.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_055.ChiavePadreCustomColumn), value, dt740_055.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As String
            Get
                Return GetFieldString(Me(dt740_055.ChiaveCustomColumn), dt740_055.ChiaveCustomColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_055.ChiaveCustomColumn), value, dt740_055.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_N As Short
            Get
                Return GetFieldShort(Me(dt740_055.Calc_NColumn), dt740_055.Calc_NColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_N della tabella 740_055", value.ToString))
                    Return
                End If

                SetField(Me(dt740_055.Calc_NColumn), value, dt740_055.Calc_NColumn.ColumnName)
            End Set
        End Property

        Public Property ImprOrdRF_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.ImprOrdRF_AccColumn), dt740_055.ImprOrdRF_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ImprOrdRF_AccColumn), value, dt740_055.ImprOrdRF_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImprOrdRF_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ImprOrdRF_AccColumn), dt740_055.ImprOrdRF_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImprSemRG_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.ImprSemRG_AccColumn), dt740_055.ImprSemRG_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ImprSemRG_AccColumn), value, dt740_055.ImprSemRG_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImprSemRG_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ImprSemRG_AccColumn), dt740_055.ImprSemRG_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ParteRH_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.ParteRH_AccColumn), dt740_055.ParteRH_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ParteRH_AccColumn), value, dt740_055.ParteRH_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ParteRH_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ParteRH_AccColumn), dt740_055.ParteRH_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AllevaRD_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.AllevaRD_AccColumn), dt740_055.AllevaRD_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.AllevaRD_AccColumn), value, dt740_055.AllevaRD_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AllevaRD_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.AllevaRD_AccColumn), dt740_055.AllevaRD_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImprSemRG_Perd As Long
            Get
                Return GetFieldlong(Me(dt740_055.ImprSemRG_PerdColumn), dt740_055.ImprSemRG_PerdColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ImprSemRG_PerdColumn), value, dt740_055.ImprSemRG_PerdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImprSemRG_Perd(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ImprSemRG_PerdColumn), dt740_055.ImprSemRG_PerdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ParteRH_Perd As Long
            Get
                Return GetFieldlong(Me(dt740_055.ParteRH_PerdColumn), dt740_055.ParteRH_PerdColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ParteRH_PerdColumn), value, dt740_055.ParteRH_PerdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ParteRH_Perd(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ParteRH_PerdColumn), dt740_055.ParteRH_PerdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.Tot_AccColumn), dt740_055.Tot_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.Tot_AccColumn), value, dt740_055.Tot_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.Tot_AccColumn), dt740_055.Tot_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_Perd As Long
            Get
                Return GetFieldlong(Me(dt740_055.Tot_PerdColumn), dt740_055.Tot_PerdColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.Tot_PerdColumn), value, dt740_055.Tot_PerdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_Perd(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.Tot_PerdColumn), dt740_055.Tot_PerdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Differenza_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.Differenza_AccColumn), dt740_055.Differenza_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.Differenza_AccColumn), value, dt740_055.Differenza_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Differenza_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.Differenza_AccColumn), dt740_055.Differenza_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F58_c3_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.F58_c3_AccColumn), dt740_055.F58_c3_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.F58_c3_AccColumn), value, dt740_055.F58_c3_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F58_c3_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.F58_c3_AccColumn), dt740_055.F58_c3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G26_c3_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.G26_c3_AccColumn), dt740_055.G26_c3_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.G26_c3_AccColumn), value, dt740_055.G26_c3_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G26_c3_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.G26_c3_AccColumn), dt740_055.G26_c3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H7_c1_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.H7_c1_AccColumn), dt740_055.H7_c1_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.H7_c1_AccColumn), value, dt740_055.H7_c1_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H7_c1_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.H7_c1_AccColumn), dt740_055.H7_c1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddMin_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.ReddMin_AccColumn), dt740_055.ReddMin_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ReddMin_AccColumn), value, dt740_055.ReddMin_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddMin_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ReddMin_AccColumn), dt740_055.ReddMin_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddCompl_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.ReddCompl_AccColumn), dt740_055.ReddCompl_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ReddCompl_AccColumn), value, dt740_055.ReddCompl_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCompl_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ReddCompl_AccColumn), dt740_055.ReddCompl_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddEccMin_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.ReddEccMin_AccColumn), dt740_055.ReddEccMin_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ReddEccMin_AccColumn), value, dt740_055.ReddEccMin_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddEccMin_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ReddEccMin_AccColumn), dt740_055.ReddEccMin_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ResiduoPerd_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.ResiduoPerd_AccColumn), dt740_055.ResiduoPerd_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.ResiduoPerd_AccColumn), value, dt740_055.ResiduoPerd_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ResiduoPerd_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.ResiduoPerd_AccColumn), dt740_055.ResiduoPerd_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ParteReddZero As String
            Get
                Return GetFieldString(Me(dt740_055.ParteReddZeroColumn), dt740_055.ParteReddZeroColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_055.ParteReddZeroColumn), value, dt740_055.ParteReddZeroColumn.ColumnName)
            End Set
        End Property

        Public Property ReddDedAuto As String
            Get
                Return GetFieldString(Me(dt740_055.ReddDedAutoColumn), dt740_055.ReddDedAutoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_055.ReddDedAutoColumn), value, dt740_055.ReddDedAutoColumn.ColumnName)
            End Set
        End Property

        Public Property N1Est_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_055.N1Est_AccColumn), dt740_055.N1Est_AccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.N1Est_AccColumn), value, dt740_055.N1Est_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1Est_Acc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.N1Est_AccColumn), dt740_055.N1Est_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1Perd_Ires As Long
            Get
                Return GetFieldlong(Me(dt740_055.N1Perd_IresColumn), dt740_055.N1Perd_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.N1Perd_IresColumn), value, dt740_055.N1Perd_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1Perd_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_055.N1Perd_IresColumn), dt740_055.N1Perd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1RedMin_Ires As Long
            Get
                Return GetFieldlong(Me(dt740_055.N1RedMin_IresColumn), dt740_055.N1RedMin_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_055.N1RedMin_IresColumn), value, dt740_055.N1RedMin_IresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
