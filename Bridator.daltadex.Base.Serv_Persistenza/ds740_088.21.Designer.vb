Option Explicit On
Option Infer Off
Option Strict Off

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property ProvConv() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.ProvConvColumn), Me.dt740_088.ProvConvColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1".Contains(Value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ProvConv della tabella 740_088", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_088.ProvConvColumn), Value, Me.dt740_088.ProvConvColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatVarConv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarConvColumn), Me.dt740_088.DatVarConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.DatVarConvColumn), Value, Me.dt740_088.DatVarConvColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarConv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarConvColumn), Me.dt740_088.OraVarConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.OraVarConvColumn), Value, Me.dt740_088.OraVarConvColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarPagheColumn), Me.dt740_088.DatVarPagheColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.DatVarPagheColumn), Value, Me.dt740_088.DatVarPagheColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarPagheColumn), Me.dt740_088.OraVarPagheColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.OraVarPagheColumn), Value, Me.dt740_088.OraVarPagheColumn.ColumnName)
            End Set
        End Property

        Public Property PeriodoUtDal() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.PeriodoUtDalColumn), Me.dt740_088.PeriodoUtDalColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.PeriodoUtDalColumn), Value, Me.dt740_088.PeriodoUtDalColumn.ColumnName)
            End Set
        End Property

        Public Property PeriodoUtAl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.PeriodoUtAlColumn), Me.dt740_088.PeriodoUtAlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.PeriodoUtAlColumn), Value, Me.dt740_088.PeriodoUtAlColumn.ColumnName)
            End Set
        End Property

        Public Property ImprGiovMob() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ImprGiovMobColumn), Me.dt740_088.ImprGiovMobColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.ImprGiovMobColumn), Value, Me.dt740_088.ImprGiovMobColumn.ColumnName)
            End Set
        End Property

        Public Property InvioComTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.InvioComTelColumn), Me.dt740_088.InvioComTelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.InvioComTelColumn), Value, Me.dt740_088.InvioComTelColumn.ColumnName)
            End Set
        End Property

        Public Property RicezComTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RicezComTelColumn), Me.dt740_088.RicezComTelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.RicezComTelColumn), Value, Me.dt740_088.RicezComTelColumn.ColumnName)
            End Set
        End Property

        Public Property AssenzaStudiCompF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.AssenzaStudiCompFColumn), Me.dt740_088.AssenzaStudiCompFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.AssenzaStudiCompFColumn), Value, Me.dt740_088.AssenzaStudiCompFColumn.ColumnName)
            End Set
        End Property

        Public Property AssenzaStudiCompG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.AssenzaStudiCompGColumn), Me.dt740_088.AssenzaStudiCompGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.AssenzaStudiCompGColumn), Value, Me.dt740_088.AssenzaStudiCompGColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraImpCalc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.ChkLst_TraImpCalcColumn), Me.dt740_088.ChkLst_TraImpCalcColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2".Contains(Value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ChkLst_TraImpCalc della tabella 740_088", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_088.ChkLst_TraImpCalcColumn), Value, Me.dt740_088.ChkLst_TraImpCalcColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodFisInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CodFisIntColumn), Me.dt740_088.CodFisIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.CodFisIntColumn), Value, Me.dt740_088.CodFisIntColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CognomeIntColumn), Me.dt740_088.CognomeIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.CognomeIntColumn), Value, Me.dt740_088.CognomeIntColumn.ColumnName)
            End Set
        End Property

        Public Property NomeInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NomeIntColumn), Me.dt740_088.NomeIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.NomeIntColumn), Value, Me.dt740_088.NomeIntColumn.ColumnName)
            End Set
        End Property

        Public Property FirmaInt() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.FirmaIntColumn), Me.dt740_088.FirmaIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1".Contains(Value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt della tabella 740_088", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_088.FirmaIntColumn), Value, Me.dt740_088.FirmaIntColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TitoloInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.TitoloIntColumn), Me.dt740_088.TitoloIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.TitoloIntColumn), Value, Me.dt740_088.TitoloIntColumn.ColumnName)
            End Set
        End Property

        Public Property Old_Vers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_VersColumn), Me.dt740_088.Old_VersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_VersColumn), Value, Me.dt740_088.Old_VersColumn.ColumnName)
            End Set
        End Property

        Public Property Old_Fam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_FamColumn), Me.dt740_088.Old_FamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_FamColumn), Value, Me.dt740_088.Old_FamColumn.ColumnName)
            End Set
        End Property

        Public Property Old_Quo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_QuoColumn), Me.dt740_088.Old_QuoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_QuoColumn), Value, Me.dt740_088.Old_QuoColumn.ColumnName)
            End Set
        End Property

        Public Property Old_AC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_ACColumn), Me.dt740_088.Old_ACColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_ACColumn), Value, Me.dt740_088.Old_ACColumn.ColumnName)
            End Set
        End Property

        Public Property Old_A() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_AColumn), Me.dt740_088.Old_AColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_AColumn), Value, Me.dt740_088.Old_AColumn.ColumnName)
            End Set
        End Property

        Public Property Old_B() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_BColumn), Me.dt740_088.Old_BColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_BColumn), Value, Me.dt740_088.Old_BColumn.ColumnName)
            End Set
        End Property

        Public Property Old_C() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_CColumn), Me.dt740_088.Old_CColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_CColumn), Value, Me.dt740_088.Old_CColumn.ColumnName)
            End Set
        End Property

        Public Property Old_D() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_DColumn), Me.dt740_088.Old_DColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_DColumn), Value, Me.dt740_088.Old_DColumn.ColumnName)
            End Set
        End Property

        Public Property Old_E() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_EColumn), Me.dt740_088.Old_EColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_EColumn), Value, Me.dt740_088.Old_EColumn.ColumnName)
            End Set
        End Property

        Public Property Old_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_FColumn), Me.dt740_088.Old_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_FColumn), Value, Me.dt740_088.Old_FColumn.ColumnName)
            End Set
        End Property

        Public Property Old_G() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_GColumn), Me.dt740_088.Old_GColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_GColumn), Value, Me.dt740_088.Old_GColumn.ColumnName)
            End Set
        End Property

        Public Property Old_H() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_HColumn), Me.dt740_088.Old_HColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_HColumn), Value, Me.dt740_088.Old_HColumn.ColumnName)
            End Set
        End Property

        Public Property Old_L() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_LColumn), Me.dt740_088.Old_LColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_LColumn), Value, Me.dt740_088.Old_LColumn.ColumnName)
            End Set
        End Property

        Public Property Old_M() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_MColumn), Me.dt740_088.Old_MColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_MColumn), Value, Me.dt740_088.Old_MColumn.ColumnName)
            End Set
        End Property

        Public Property Old_N() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_NColumn), Me.dt740_088.Old_NColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_NColumn), Value, Me.dt740_088.Old_NColumn.ColumnName)
            End Set
        End Property

        Public Property Old_P() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_PColumn), Me.dt740_088.Old_PColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_PColumn), Value, Me.dt740_088.Old_PColumn.ColumnName)
            End Set
        End Property

        Public Property Old_Q() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_QColumn), Me.dt740_088.Old_QColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_QColumn), Value, Me.dt740_088.Old_QColumn.ColumnName)
            End Set
        End Property

        Public Property Old_R() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_RColumn), Me.dt740_088.Old_RColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_088.Old_RColumn), Value, Me.dt740_088.Old_RColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
