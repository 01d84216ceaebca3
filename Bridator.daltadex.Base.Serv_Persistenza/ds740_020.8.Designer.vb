Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

        Public Property C8B_AccontoCor() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8B_AccontoCorColumn), Me.dt740_020.C8B_AccontoCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C8B_AccontoCorColumn), value, Me.dt740_020.C8B_AccontoCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C8B_AccontoCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8B_AccontoCorColumn), Me.dt740_020.C8B_AccontoCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C8C_AssCon() As String
            Get
                Return GetFieldString(Me(Me.dt740_020.C8C_AssConColumn), Me.dt740_020.C8C_AssConColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_020.C8C_AssConColumn), value, Me.dt740_020.C8C_AssConColumn.ColumnName)
            End Set
        End Property
        Public Property C8C_Redd() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_ReddColumn), Me.dt740_020.C8C_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C8C_ReddColumn), value, Me.dt740_020.C8C_ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C8C_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_ReddColumn), Me.dt740_020.C8C_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C8C_AltriDati() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_020.C8C_AltriDatiColumn), Me.dt740_020.C8C_AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C8C_AltriDati della tabella 740_020", value.ToString))
                Else
                    SetField(Me(Me.dt740_020.C8C_AltriDatiColumn), value, Me.dt740_020.C8C_AltriDatiColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property C8C_Riten() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_RitenColumn), Me.dt740_020.C8C_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C8C_RitenColumn), value, Me.dt740_020.C8C_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C8C_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_RitenColumn), Me.dt740_020.C8C_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C8C_AddReg() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_AddRegColumn), Me.dt740_020.C8C_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C8C_AddRegColumn), value, Me.dt740_020.C8C_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C8C_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_AddRegColumn), Me.dt740_020.C8C_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C8C_Acconto() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_AccontoColumn), Me.dt740_020.C8C_AccontoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C8C_AccontoColumn), value, Me.dt740_020.C8C_AccontoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C8C_Acconto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_AccontoColumn), Me.dt740_020.C8C_AccontoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C8C_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_SaldoAddComColumn), Me.dt740_020.C8C_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C8C_SaldoAddComColumn), value, Me.dt740_020.C8C_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C8C_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_SaldoAddComColumn), Me.dt740_020.C8C_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C8C_AccontoCor() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_AccontoCorColumn), Me.dt740_020.C8C_AccontoCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C8C_AccontoCorColumn), value, Me.dt740_020.C8C_AccontoCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C8C_AccontoCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C8C_AccontoCorColumn), Me.dt740_020.C8C_AccontoCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_TotRedd() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotReddColumn), Me.dt740_020.C9_TotReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C9_TotReddColumn), value, Me.dt740_020.C9_TotReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C9_TotRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotReddColumn), Me.dt740_020.C9_TotReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_TotCItaAssCon() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotCItaAssConColumn), Me.dt740_020.C9_TotCItaAssConColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C9_TotCItaAssConColumn), value, Me.dt740_020.C9_TotCItaAssConColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C9_TotCItaAssCon(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotCItaAssConColumn), Me.dt740_020.C9_TotCItaAssConColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_TotCItaReddLav() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotCItaReddLavColumn), Me.dt740_020.C9_TotCItaReddLavColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C9_TotCItaReddLavColumn), value, Me.dt740_020.C9_TotCItaReddLavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C9_TotCItaReddLav(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotCItaReddLavColumn), Me.dt740_020.C9_TotCItaReddLavColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_TotRiten() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotRitenColumn), Me.dt740_020.C9_TotRitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C9_TotRitenColumn), value, Me.dt740_020.C9_TotRitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C9_TotRiten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotRitenColumn), Me.dt740_020.C9_TotRitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_TotAddReg() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotAddRegColumn), Me.dt740_020.C9_TotAddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C9_TotAddRegColumn), value, Me.dt740_020.C9_TotAddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C9_TotAddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotAddRegColumn), Me.dt740_020.C9_TotAddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_TotAcconto() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotAccontoColumn), Me.dt740_020.C9_TotAccontoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C9_TotAccontoColumn), value, Me.dt740_020.C9_TotAccontoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C9_TotAcconto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotAccontoColumn), Me.dt740_020.C9_TotAccontoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_TotSaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotSaldoAddComColumn), Me.dt740_020.C9_TotSaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C9_TotSaldoAddComColumn), value, Me.dt740_020.C9_TotSaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C9_TotSaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotSaldoAddComColumn), Me.dt740_020.C9_TotSaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_TotAccontoCor() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotAccontoCorColumn), Me.dt740_020.C9_TotAccontoCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C9_TotAccontoCorColumn), value, Me.dt740_020.C9_TotAccontoCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C9_TotAccontoCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C9_TotAccontoCorColumn), Me.dt740_020.C9_TotAccontoCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C10_RITA() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C10_RITAColumn), Me.dt740_020.C10_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C10_RITAColumn), value, Me.dt740_020.C10_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C10_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C10_RITAColumn), Me.dt740_020.C10_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C10() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C10Column), Me.dt740_020.C10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.C10Column), value, Me.dt740_020.C10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.C10Column), Me.dt740_020.C10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RitIrpef() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.RitIrpefColumn), Me.dt740_020.RitIrpefColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.RitIrpefColumn), value, Me.dt740_020.RitIrpefColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RitIrpef(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.RitIrpefColumn), Me.dt740_020.RitIrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RitAccOld() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.RitAccOldColumn), Me.dt740_020.RitAccOldColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.RitAccOldColumn), value, Me.dt740_020.RitAccOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RitAccOld(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.RitAccOldColumn), Me.dt740_020.RitAccOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RitSaldo() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.RitSaldoColumn), Me.dt740_020.RitSaldoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.RitSaldoColumn), value, Me.dt740_020.RitSaldoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RitSaldo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.RitSaldoColumn), Me.dt740_020.RitSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RitAcc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_020.RitAccColumn), Me.dt740_020.RitAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_020.RitAccColumn), value, Me.dt740_020.RitAccColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
