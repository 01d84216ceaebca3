' Gives typed, per-column access to one row of the 740_088 table inside the dsAnagrafica740
' dataset. Each getter calls GetFieldShort or GetFieldString, and each setter calls SetField. Both
' pass the current cell, read through the row's column indexer, together with that column's name,
' and take the columns from dt740_088. Three Short properties check the incoming code against a
' pipe-separated list before writing. A rejected code shows a message box and leaves the column
' unchanged, with no exception raised. Every other property, including the Short
' StatoMessaggiRedd, writes whatever it is given.
Partial Public Class dsAnagrafica740
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _740_088Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Short column whose setter accepts only the codes 0 and 1. The getter hands the current cell
    ''' and the column name to GetFieldShort, so how a null or non-numeric cell is turned into a
    ''' Short is decided there, not here.
    ''' </summary>
    Public Property Calcolo_FRedditi() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_088.Calcolo_FRedditiColumn), Me.dt740_088.Calcolo_FRedditiColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The allowed-value test is a substring search of the value's decimal text in "0|1". A
        ' Short's text never contains a pipe, and the listed digits are each separated by pipes,
        ' so only a listed single digit can match. For example, 1 gives "1" and passes, 10 gives
        ' "10" and fails, and -1 gives "-1" and fails. If a multi-digit code were added to a list,
        ' the equivalence would stop holding: with "0|12", the values 1 and 2 would also be found
        ' as substrings.
        If Not ("0|1").Contains(value.ToString) Then

          ' On rejection a modal message names the value, column and table, and SetField is
          ' skipped, so the column keeps its previous value. The caller gets no exception or
          ' return flag, so an assignment of 2 silently leaves the stored code as it was.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo_FRedditi della tabella 740_088", value.ToString))
        Else
          ' Reached only for 0 or 1. It writes through SetField with the same cell-and-column-name
          ' pair that the getter reads.
          Me.SetField(Me(Me.dt740_088.Calcolo_FRedditiColumn), value, Me.dt740_088.Calcolo_FRedditiColumn.ColumnName)
        End If
      End Set
    End Property


    Public Property Anomalia_2_5_8() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_088.Anomalia_2_5_8Column), Me.dt740_088.Anomalia_2_5_8Column.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Same substring check, this time against 0, 1, 3, 4 and 5. Because 2 is missing from the
        ' list, assigning 2 is refused with the message just like 6 or any negative or multi-digit
        ' value.
        If Not ("0|1|3|4|5").Contains(value.ToString) Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Anomalia_2_5_8 della tabella 740_088", value.ToString))
        Else
          Me.SetField(Me(Me.dt740_088.Anomalia_2_5_8Column), value, Me.dt740_088.Anomalia_2_5_8Column.ColumnName)
        End If
      End Set
    End Property


    ''' <summary>
    ''' String properties from here on share one pattern: read through GetFieldString, write through
    ''' SetField with the cell and column name, and apply no check on content, length or null in the
    ''' setter.
    ''' </summary>
    Public Property CodFisSosCU() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CodFisSosCUColumn), Me.dt740_088.CodFisSosCUColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CodFisSosCUColumn), value, Me.dt740_088.CodFisSosCUColumn.ColumnName)
      End Set
    End Property


    Public Property RegimeForfettario() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.RegimeForfettarioColumn), Me.dt740_088.RegimeForfettarioColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.RegimeForfettarioColumn), value, Me.dt740_088.RegimeForfettarioColumn.ColumnName)
      End Set
    End Property


    Public Property CodFisAssCulturale2() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CodFisAssCulturale2Column), Me.dt740_088.CodFisAssCulturale2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CodFisAssCulturale2Column), value, Me.dt740_088.CodFisAssCulturale2Column.ColumnName)
      End Set
    End Property


    Public Property CognomeAssCulturale2() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CognomeAssCulturale2Column), Me.dt740_088.CognomeAssCulturale2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CognomeAssCulturale2Column), value, Me.dt740_088.CognomeAssCulturale2Column.ColumnName)
      End Set
    End Property


    Public Property NomeAssCulturale2() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.NomeAssCulturale2Column), Me.dt740_088.NomeAssCulturale2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.NomeAssCulturale2Column), value, Me.dt740_088.NomeAssCulturale2Column.ColumnName)
      End Set
    End Property


    Public Property CodFisSostVol5() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CodFisSostVol5Column), Me.dt740_088.CodFisSostVol5Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CodFisSostVol5Column), value, Me.dt740_088.CodFisSostVol5Column.ColumnName)
      End Set
    End Property


    Public Property CodFisRicScienti5() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CodFisRicScienti5Column), Me.dt740_088.CodFisRicScienti5Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CodFisRicScienti5Column), value, Me.dt740_088.CodFisRicScienti5Column.ColumnName)
      End Set
    End Property


    Public Property CodFisRicSani5() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CodFisRicSani5Column), Me.dt740_088.CodFisRicSani5Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CodFisRicSani5Column), value, Me.dt740_088.CodFisRicSani5Column.ColumnName)
      End Set
    End Property


    Public Property CodFisSostSport5() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CodFisSostSport5Column), Me.dt740_088.CodFisSostSport5Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CodFisSostSport5Column), value, Me.dt740_088.CodFisSostSport5Column.ColumnName)
      End Set
    End Property


    Public Property AreeProtetteCF() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.AreeProtetteCFColumn), Me.dt740_088.AreeProtetteCFColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.AreeProtetteCFColumn), value, Me.dt740_088.AreeProtetteCFColumn.ColumnName)
      End Set
    End Property


    Public Property PartitoPolitico2() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.PartitoPolitico2Column), Me.dt740_088.PartitoPolitico2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.PartitoPolitico2Column), value, Me.dt740_088.PartitoPolitico2Column.ColumnName)
      End Set
    End Property


    Public Property StabOrg() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.StabOrgColumn), Me.dt740_088.StabOrgColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.StabOrgColumn), value, Me.dt740_088.StabOrgColumn.ColumnName)
      End Set
    End Property


    Public Property DicCompilata() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.DicCompilataColumn), Me.dt740_088.DicCompilataColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.DicCompilataColumn), value, Me.dt740_088.DicCompilataColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' The Yes, No and UnNec checklist values are three separate String columns. None of the
    ''' setters looks at the other two, so any combination, including all three set, can be stored.
    ''' </summary>
    Public Property ChkLst_TraIvaYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraIvaYesColumn), Me.dt740_088.ChkLst_TraIvaYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_TraIvaYesColumn), value, Me.dt740_088.ChkLst_TraIvaYesColumn.ColumnName)
      End Set
    End Property


    Public Property ChkLst_TraIvaNo() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraIvaNoColumn), Me.dt740_088.ChkLst_TraIvaNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_TraIvaNoColumn), value, Me.dt740_088.ChkLst_TraIvaNoColumn.ColumnName)
      End Set
    End Property


    Public Property ChkLst_TraIvaUnNec() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraIvaUnNecColumn), Me.dt740_088.ChkLst_TraIvaUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_TraIvaUnNecColumn), value, Me.dt740_088.ChkLst_TraIvaUnNecColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' The date of this change is held as a String rather than a date type. Formatting and parsing
    ''' are left to callers, and the setter does not check the text.
    ''' </summary>
    Public Property DatVarTraIva() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.DatVarTraIvaColumn), Me.dt740_088.DatVarTraIvaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.DatVarTraIvaColumn), value, Me.dt740_088.DatVarTraIvaColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' The time is kept in its own String column beside DatVarTraIva. Neither property reads or
    ''' validates the other, so the date and time can be updated independently.
    ''' </summary>
    Public Property OraVarTraIva() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.OraVarTraIvaColumn), Me.dt740_088.OraVarTraIvaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.OraVarTraIvaColumn), value, Me.dt740_088.OraVarTraIvaColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Same split date/time String layout as the pair above, with OraVarTraColl holding the
    ''' matching time.
    ''' </summary>
    Public Property DatVarTraColl() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.DatVarTraCollColumn), Me.dt740_088.DatVarTraCollColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.DatVarTraCollColumn), value, Me.dt740_088.DatVarTraCollColumn.ColumnName)
      End Set
    End Property


    Public Property OraVarTraColl() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.OraVarTraCollColumn), Me.dt740_088.OraVarTraCollColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.OraVarTraCollColumn), value, Me.dt740_088.OraVarTraCollColumn.ColumnName)
      End Set
    End Property


    Public Property CodFisBenErrato() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CodFisBenErratoColumn), Me.dt740_088.CodFisBenErratoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CodFisBenErratoColumn), value, Me.dt740_088.CodFisBenErratoColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Short column with the widest code list of the three checked properties. The order of codes
    ''' in the list has no effect because the check is a substring search.
    ''' </summary>
    Public Property Infedele() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_088.InfedeleColumn), Me.dt740_088.InfedeleColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The list holds every digit from 0 to 8, each pipe-separated. Any single-digit value
        ' except 9 therefore passes, while 9, negatives and multi-digit values are refused with
        ' the message below.
        If Not ("0|6|7|8|1|2|3|4|5").Contains(value.ToString) Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Infedele della tabella 740_088", value.ToString))
        Else
          Me.SetField(Me(Me.dt740_088.InfedeleColumn), value, Me.dt740_088.InfedeleColumn.ColumnName)
        End If
      End Set
    End Property


    Public Property CollegamentoStudi() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.CollegamentoStudiColumn), Me.dt740_088.CollegamentoStudiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.CollegamentoStudiColumn), value, Me.dt740_088.CollegamentoStudiColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Another Yes/No/UnNec checklist triple, this time for RegCS. As with the TraIva triple,
    ''' nothing here keeps the three values mutually exclusive.
    ''' </summary>
    Public Property ChkLst_RegCSYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegCSYesColumn), Me.dt740_088.ChkLst_RegCSYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_RegCSYesColumn), value, Me.dt740_088.ChkLst_RegCSYesColumn.ColumnName)
      End Set
    End Property


    Public Property ChkLst_RegCSNo() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegCSNoColumn), Me.dt740_088.ChkLst_RegCSNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_RegCSNoColumn), value, Me.dt740_088.ChkLst_RegCSNoColumn.ColumnName)
      End Set
    End Property


    Public Property ChkLst_RegCSUnNec() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegCSUnNecColumn), Me.dt740_088.ChkLst_RegCSUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_RegCSUnNecColumn), value, Me.dt740_088.ChkLst_RegCSUnNecColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Unlike Calcolo_FRedditi, Anomalia_2_5_8 and Infedele, this Short has no allowed-value list.
    ''' The setter passes any Short, negatives included, straight to SetField.
    ''' </summary>
    Public Property StatoMessaggiRedd() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiReddColumn), Me.dt740_088.StatoMessaggiReddColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        Me.SetField(Me(Me.dt740_088.StatoMessaggiReddColumn), value, Me.dt740_088.StatoMessaggiReddColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' NoStudiCompG and NoStudiCompF are independent String columns with no cross-check between
    ''' them in these accessors.
    ''' </summary>
    Public Property NoStudiCompG() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.NoStudiCompGColumn), Me.dt740_088.NoStudiCompGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.NoStudiCompGColumn), value, Me.dt740_088.NoStudiCompGColumn.ColumnName)
      End Set
    End Property


    Public Property NoStudiCompF() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.NoStudiCompFColumn), Me.dt740_088.NoStudiCompFColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.NoStudiCompFColumn), value, Me.dt740_088.NoStudiCompFColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' The LibriCont checklist has only Yes and No columns here, with no UnNec counterpart. Like
    ''' the other checklist flags, each one is stored exactly as given.
    ''' </summary>
    Public Property ChkLst_LibriContYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibriContYesColumn), Me.dt740_088.ChkLst_LibriContYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_LibriContYesColumn), value, Me.dt740_088.ChkLst_LibriContYesColumn.ColumnName)
      End Set
    End Property


    Public Property ChkLst_LibriContNo() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibriContNoColumn), Me.dt740_088.ChkLst_LibriContNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_LibriContNoColumn), value, Me.dt740_088.ChkLst_LibriContNoColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' LibroGior Yes follows the same unchecked String pattern, so whatever text is assigned
    ''' reaches SetField unchanged.
    ''' </summary>
    Public Property ChkLst_LibroGiorYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibroGiorYesColumn), Me.dt740_088.ChkLst_LibroGiorYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt740_088.ChkLst_LibroGiorYesColumn), value, Me.dt740_088.ChkLst_LibroGiorYesColumn.ColumnName)
      End Set
    End Property

  End Class
End Class
