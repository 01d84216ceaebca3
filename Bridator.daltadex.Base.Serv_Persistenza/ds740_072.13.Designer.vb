Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_072
    Inherits DataSetBase

  Partial Public Class _740_072Row
        Inherits DataRowBase

#Region " ALGOPASSCOL_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTCOLUMN_BACK (MODIF. MAN.)
    Public Property CP6_SopAttive() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_SopAttiveColumn), dt740_072.CP6_SopAttiveColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP6_SopAttiveColumn), value, dt740_072.CP6_SopAttiveColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP6_SopAttive(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_SopAttiveColumn), dt740_072.CP6_SopAttiveColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)
#Region " CP6_ALGOPASSRIGA=0 "
    Public Property CalcCP6_ReddPartec() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CalcCP6_ReddPartecColumn), dt740_072.CalcCP6_ReddPartecColumn.ColumnName)
      End Get
      Set
        SetField(Me(dt740_072.CalcCP6_ReddPartecColumn), value, dt740_072.CalcCP6_ReddPartecColumn.ColumnName)
      End Set
    End Property
#End Region

    Public Property CP6_ReddPartec() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_ReddPartecColumn), dt740_072.CP6_ReddPartecColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP6_ReddPartecColumn), value, dt740_072.CP6_ReddPartecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP6_ReddPartec(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_ReddPartecColumn), dt740_072.CP6_ReddPartecColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)

#Region " CP6_ALGOPASSRIGA=1 "
    Public Property CalcCP6_UtiliDistr() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CalcCP6_UtiliDistrColumn), dt740_072.CalcCP6_UtiliDistrColumn.ColumnName)
      End Get
      Set
        SetField(Me(dt740_072.CalcCP6_UtiliDistrColumn), value, dt740_072.CalcCP6_UtiliDistrColumn.ColumnName)
      End Set
    End Property
#End Region

    Public Property CP6_UtiliDistr() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_UtiliDistrColumn), dt740_072.CP6_UtiliDistrColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP6_UtiliDistrColumn), value, dt740_072.CP6_UtiliDistrColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP6_UtiliDistr(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_UtiliDistrColumn), dt740_072.CP6_UtiliDistrColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)

#Region " CP6_ALGOPASSRIGA=0 "
    Public Property CalcCP6_Minus() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CalcCP6_MinusColumn), dt740_072.CalcCP6_MinusColumn.ColumnName)
      End Get
      Set
        SetField(Me(dt740_072.CalcCP6_MinusColumn), value, dt740_072.CalcCP6_MinusColumn.ColumnName)
      End Set
    End Property
#End Region

    Public Property CP6_Minus() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_MinusColumn), dt740_072.CP6_MinusColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP6_MinusColumn), value, dt740_072.CP6_MinusColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP6_Minus(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_MinusColumn), dt740_072.CP6_MinusColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)

#Region " CP6_ALGOPASSRIGA=0 "
    Public Property CalcCP6_SopPassive() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CalcCP6_SopPassiveColumn), dt740_072.CalcCP6_SopPassiveColumn.ColumnName)
      End Get
      Set
        SetField(Me(dt740_072.CalcCP6_SopPassiveColumn), value, dt740_072.CalcCP6_SopPassiveColumn.ColumnName)
      End Set
    End Property
#End Region

    Public Property CP6_SopPassive() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_SopPassiveColumn), dt740_072.CP6_SopPassiveColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP6_SopPassiveColumn), value, dt740_072.CP6_SopPassiveColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP6_SopPassive(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_SopPassiveColumn), dt740_072.CP6_SopPassiveColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)

#Region " CP6_ALGOPASSRIGA=0 "
    Public Property CalcCP6_PerdCred() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CalcCP6_PerdCredColumn), dt740_072.CalcCP6_PerdCredColumn.ColumnName)
      End Get
      Set
        SetField(Me(dt740_072.CalcCP6_PerdCredColumn), value, dt740_072.CalcCP6_PerdCredColumn.ColumnName)
      End Set
    End Property
#End Region

    Public Property CP6_PerdCred() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_PerdCredColumn), dt740_072.CP6_PerdCredColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP6_PerdCredColumn), value, dt740_072.CP6_PerdCredColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP6_PerdCred(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_PerdCredColumn), dt740_072.CP6_PerdCredColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)

#Region " CP6_ALGOPASSRIGA=0 "
    Public Property CalcCP6_PerdPartec() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CalcCP6_PerdPartecColumn), dt740_072.CalcCP6_PerdPartecColumn.ColumnName)
      End Get
      Set
        SetField(Me(dt740_072.CalcCP6_PerdPartecColumn), value, dt740_072.CalcCP6_PerdPartecColumn.ColumnName)
      End Set
    End Property
#End Region

    Public Property CP6_PerdPartec() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_PerdPartecColumn), dt740_072.CP6_PerdPartecColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP6_PerdPartecColumn), value, dt740_072.CP6_PerdPartecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP6_PerdPartec(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP6_PerdPartecColumn), dt740_072.CP6_PerdPartecColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)
    Public Property CP7_ReddConc() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_ReddConcColumn), dt740_072.CP7_ReddConcColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP7_ReddConcColumn), value, dt740_072.CP7_ReddConcColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP7_ReddConc(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_ReddConcColumn), dt740_072.CP7_ReddConcColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)
    Public Property CP7_Variaz() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_VariazColumn), dt740_072.CP7_VariazColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP7_VariazColumn), value, dt740_072.CP7_VariazColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP7_Variaz(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_VariazColumn), dt740_072.CP7_VariazColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)

#Region " CP6_ALGOPASSRIGA=0 "
    Public Property CalcCP7_ReddMin() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CalcCP7_ReddMinColumn), dt740_072.CalcCP7_ReddMinColumn.ColumnName)
      End Get
      Set
        SetField(Me(dt740_072.CalcCP7_ReddMinColumn), value, dt740_072.CalcCP7_ReddMinColumn.ColumnName)
      End Set
    End Property
#End Region

    Public Property CP7_ReddMin() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_ReddMinColumn), dt740_072.CP7_ReddMinColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP7_ReddMinColumn), value, dt740_072.CP7_ReddMinColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP7_ReddMin(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_ReddMinColumn), dt740_072.CP7_ReddMinColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)
    Public Property CP7_SogliaCPB() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_SogliaCPBColumn), dt740_072.CP7_SogliaCPBColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP7_SogliaCPBColumn), value, dt740_072.CP7_SogliaCPBColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP7_SogliaCPB(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_SogliaCPBColumn), dt740_072.CP7_SogliaCPBColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)
    Public Property CP7_ReddConcRett() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_ReddConcRettColumn), dt740_072.CP7_ReddConcRettColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP7_ReddConcRettColumn), value, dt740_072.CP7_ReddConcRettColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP7_ReddConcRett(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_ReddConcRettColumn), dt740_072.CP7_ReddConcRettColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)
    Public Property CP7_PerdNoComp() As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_PerdNoCompColumn), dt740_072.CP7_PerdNoCompColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.CP7_PerdNoCompColumn), value, dt740_072.CP7_PerdNoCompColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CP7_PerdNoComp(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.CP7_PerdNoCompColumn), dt740_072.CP7_PerdNoCompColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)
    Public Property CP11_Cessazione() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CP11_CessazioneColumn), dt740_072.CP11_CessazioneColumn.ColumnName)
      End Get
      Set
        If Not "0|1|2|3|5|6|7".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP11_Cessazione della tabella 740_072", value.ToString))
        Else
          SetField(Me(dt740_072.CP11_CessazioneColumn), value, dt740_072.CP11_CessazioneColumn.ColumnName)
        End If
      End Set
    End Property
#End Region

#Region " ALGOPASSRIGA_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTRIGA_BACK (MODIF. MAN.)
    Public Property CP11_Decadenza() As Short
      Get
        Return GetFieldShort(Me(dt740_072.CP11_DecadenzaColumn), dt740_072.CP11_DecadenzaColumn.ColumnName)
      End Get
      Set
        If Not "0|1|2|3|4|5".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP11_Decadenza della tabella 740_072", value.ToString))
        Else
          SetField(Me(dt740_072.CP11_DecadenzaColumn), value, dt740_072.CP11_DecadenzaColumn.ColumnName)
        End If
      End Set
    End Property
#End Region

#Region " ALGOPASSANNO_BACK_ROW " 'SOPRANNOMINATA COME ALGOCOSTANNO_BACK (MODIF. MAN.)
#Region " ALGOPASSANNO_BACK_ROW "
    Public Property CP11_Anno() As String
      Get
        Return GetFieldString(Me(dt740_072.CP11_AnnoColumn), dt740_072.CP11_AnnoColumn.ColumnName)
      End Get
      Set
        SetField(Me(dt740_072.CP11_AnnoColumn), value, dt740_072.CP11_AnnoColumn.ColumnName)
      End Set
    End Property
#End Region
#End Region


    Public Property TotRettPlusv() As Long
      Get
        Return GetFieldlong(Me(dt740_072.TotRettPlusvColumn), dt740_072.TotRettPlusvColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.TotRettPlusvColumn), value, dt740_072.TotRettPlusvColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotRettPlusv(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.TotRettPlusvColumn), dt740_072.TotRettPlusvColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property TotRettSopravvAtt() As Long
      Get
        Return GetFieldlong(Me(dt740_072.TotRettSopravvAttColumn), dt740_072.TotRettSopravvAttColumn.ColumnName, False)
      End Get
      Set
        SetField(Me(dt740_072.TotRettSopravvAttColumn), value, dt740_072.TotRettSopravvAttColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotRettSopravvAtt(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_072.TotRettSopravvAttColumn), dt740_072.TotRettSopravvAttColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
