Option Strict Off
Option Explicit On

Partial Public Class ds740_030
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _740_030Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Variabili"
#End Region

    '''<summary>
    '''Represents strongly named DataColumn  '.
    '''</summary>
    Public Property LibProf_IAccF24() As Decimal
      Get
        ' The plain getter always passes False, so the value comes back with the sign it is
        ' stored with. Only this parameterless form has a setter.
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LibProf_IAccF24Column), Me.dt740_030.LibProf_IAccF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.LibProf_IAccF24Column), value, Me.dt740_030.LibProf_IAccF24Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property LibProf_IAccF24(ByVal bolNegative As Boolean) As Decimal
      Get
        ' With bolNegative True the amount is returned with its sign reversed. For example, a
        ' stored 150.00 reads as -150.00 and a stored -20.00 reads as 20.00. With False the
        ' result equals the plain property. This overload only reads, so the stored value never
        ' changes through it.
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LibProf_IAccF24Column), Me.dt740_030.LibProf_IAccF24Column.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn LibProf_IIAccF24 '.
    '''</summary>
    Public Property LibProf_IIAccF24() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LibProf_IIAccF24Column), Me.dt740_030.LibProf_IIAccF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.LibProf_IIAccF24Column), value, Me.dt740_030.LibProf_IIAccF24Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn LibProf_IIAccF24 '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property LibProf_IIAccF24(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LibProf_IIAccF24Column), Me.dt740_030.LibProf_IIAccF24Column.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn LavAut_CrePrecRR '.
    '''</summary>
    Public Property LavAut_CrePrecRR() As Long
      Get
        ' This column is read as a Long, not a Decimal like the advance-payment columns above.
        ' The sign flag works the same way for whole numbers: a stored 300 read with True gives
        ' -300.
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.LavAut_CrePrecRRColumn), Me.dt740_030.LavAut_CrePrecRRColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.LavAut_CrePrecRRColumn), value, Me.dt740_030.LavAut_CrePrecRRColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn LavAut_CrePrecRR '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property LavAut_CrePrecRR(ByVal bolNegative As Boolean) As Long
      Get
        ' The same sign rule as the Decimal overloads applies, so callers that add these columns
        ' into a total can pick the sign per column without changing the stored data.
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.LavAut_CrePrecRRColumn), Me.dt740_030.LavAut_CrePrecRRColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn LavAut_CrePrecF24 '.
    '''</summary>
    Public Property LavAut_CrePrecF24() As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.LavAut_CrePrecF24Column), Me.dt740_030.LavAut_CrePrecF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.LavAut_CrePrecF24Column), value, Me.dt740_030.LavAut_CrePrecF24Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn LavAut_CrePrecF24 '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property LavAut_CrePrecF24(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.LavAut_CrePrecF24Column), Me.dt740_030.LavAut_CrePrecF24Column.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn LavAut_IAcc '.
    '''</summary>
    Public Property LavAut_IAcc() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LavAut_IAccColumn), Me.dt740_030.LavAut_IAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.LavAut_IAccColumn), value, Me.dt740_030.LavAut_IAccColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn LavAut_IAcc '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property LavAut_IAcc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LavAut_IAccColumn), Me.dt740_030.LavAut_IAccColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn LavAut_IIAcc '.
    '''</summary>
    Public Property LavAut_IIAcc() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LavAut_IIAccColumn), Me.dt740_030.LavAut_IIAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.LavAut_IIAccColumn), value, Me.dt740_030.LavAut_IIAccColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn LavAut_IIAcc '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property LavAut_IIAcc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LavAut_IIAccColumn), Me.dt740_030.LavAut_IIAccColumn.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''Represents strongly named DataColumn LavAut_IAccF24 '.
    '''</summary>
    Public Property LavAut_IAccF24() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LavAut_IAccF24Column), Me.dt740_030.LavAut_IAccF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.LavAut_IAccF24Column), value, Me.dt740_030.LavAut_IAccF24Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn LavAut_IAccF24 '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property LavAut_IAccF24(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LavAut_IAccF24Column), Me.dt740_030.LavAut_IAccF24Column.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn LavAut_IIAccF24 '.
    '''</summary>
    Public Property LavAut_IIAccF24() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LavAut_IIAccF24Column), Me.dt740_030.LavAut_IIAccF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.LavAut_IIAccF24Column), value, Me.dt740_030.LavAut_IIAccF24Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn LavAut_IIAccF24 '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property LavAut_IIAccF24(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.LavAut_IIAccF24Column), Me.dt740_030.LavAut_IIAccF24Column.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn ContrIVSMin '.
    '''</summary>
    Public Property ContrIVSMin() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.ContrIVSMinColumn), Me.dt740_030.ContrIVSMinColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.ContrIVSMinColumn), value, Me.dt740_030.ContrIVSMinColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn ContrIVSMin '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property ContrIVSMin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.ContrIVSMinColumn), Me.dt740_030.ContrIVSMinColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn ContrIVSecc '.
    '''</summary>
    Public Property ContrIVSEcc() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.ContrIVSEccColumn), Me.dt740_030.ContrIVSEccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.ContrIVSEccColumn), value, Me.dt740_030.ContrIVSEccColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn ContrIVSecc '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property ContrIVSEcc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.ContrIVSEccColumn), Me.dt740_030.ContrIVSEccColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn Contr10 '.
    '''</summary>
    Public Property Contr10() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.Contr10Column), Me.dt740_030.Contr10Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.Contr10Column), value, Me.dt740_030.Contr10Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn Contr10 '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property Contr10(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.Contr10Column), Me.dt740_030.Contr10Column.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn Rivalsa '.
    '''</summary>
    Public Property Rivalsa() As Short
      Get
        ' The option columns are read without a sign flag, since their values are choices and
        ' not amounts.
        Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_030.RivalsaColumn), Me.dt740_030.RivalsaColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The allowed choices are checked by looking for the value's text inside "0|1|2". For a
        ' Short only 0, 1 and 2 pass: -1 becomes "-1" and 10 becomes "10", and neither text
        ' appears in the list. Because the test matches substrings, adding a longer choice such
        ' as 15 to the list would also let its single digits through, so 5 would pass as well.
        If Not "0|1|2".Contains(value.ToString) Then
          ' A rejected value is not stored and no exception is raised. The column keeps its
          ' previous content, the setter returns normally, and the only signal is a modal
          ' message box. A caller that needs to know the outcome must read the property back.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rivalsa della tabella 740_030", value.ToString))
        Else
          ' The write happens only on the accepted branch, so the column never holds a value
          ' outside 0, 1 and 2 set through this property.
          MyBase.SetField(MyBase.Item(Me.dt740_030.RivalsaColumn), value, Me.dt740_030.RivalsaColumn.ColumnName)
        End If
      End Set
    End Property

    '''<summary>
    '''Represents strongly named DataColumn RiportoUti_RMRP  '.
    '''</summary>
    Public Property RiportoUti_RMRP() As Short
      Get
        Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_030.RiportoUti_RMRPColumn), Me.dt740_030.RiportoUti_RMRPColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Same rule as Rivalsa: only 0, 1 or 2 are stored. Any other value shows a message and
        ' leaves the column unchanged.
        If Not "0|1|2".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RiportoUti_RMRP della tabella 740_030", value.ToString))
        Else
          MyBase.SetField(MyBase.Item(Me.dt740_030.RiportoUti_RMRPColumn), value, Me.dt740_030.RiportoUti_RMRPColumn.ColumnName)
        End If
      End Set
    End Property

    '''<summary>
    '''Represents strongly named DataColumn CreIvsUti '.
    '''</summary>
    Public Property CreIvsUti() As Long
      Get
        ' This credit column is a Long, while the related CreIvsF24 below is a Decimal. Values
        ' moved between the two must fit the narrower type's whole-number form.
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CreIvsUtiColumn), Me.dt740_030.CreIvsUtiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.CreIvsUtiColumn), value, Me.dt740_030.CreIvsUtiColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn CreIvsUti '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property CreIvsUti(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CreIvsUtiColumn), Me.dt740_030.CreIvsUtiColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn Riporto_RMRP '.
    '''</summary>
    Public Property Riporto_RMRP() As Short
      Get
        Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_030.Riporto_RMRPColumn), Me.dt740_030.Riporto_RMRPColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Same rule as Rivalsa: only 0, 1 or 2 are stored. Any other value shows a message and
        ' leaves the column unchanged.
        If Not "0|1|2".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Riporto_RMRP della tabella 740_030", value.ToString))
        Else
          MyBase.SetField(MyBase.Item(Me.dt740_030.Riporto_RMRPColumn), value, Me.dt740_030.Riporto_RMRPColumn.ColumnName)
        End If
      End Set
    End Property

    '''<summary>
    '''Represents strongly named DataColumn CreIvsF24 '.
    '''</summary>
    Public Property CreIvsF24() As Decimal
      Get
        ' Decimal column, unlike CreIvsUti above. The sign-reversed overload returns the negated
        ' amount, for example 75.50 reads as -75.50.
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.CreIvsF24Column), Me.dt740_030.CreIvsF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_030.CreIvsF24Column), value, Me.dt740_030.CreIvsF24Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn CreIvsF24 '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property CreIvsF24(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_030.CreIvsF24Column), Me.dt740_030.CreIvsF24Column.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn SalIRAPRavv '.
    '''</summary>
    Public Property SalIRAPRavv() As Long
      Get
        ' Whole-number Long column. Read with True, a stored 1200 is returned as -1200.
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.SalIRAPRavvColumn), Me.dt740_030.SalIRAPRavvColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.SalIRAPRavvColumn), value, Me.dt740_030.SalIRAPRavvColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn SalIRAPRavv '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property SalIRAPRavv(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.SalIRAPRavvColumn), Me.dt740_030.SalIRAPRavvColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn AccVerRavv '.
    '''</summary>
    Public Property AccVerRavv() As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.AccVerRavvColumn), Me.dt740_030.AccVerRavvColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.AccVerRavvColumn), value, Me.dt740_030.AccVerRavvColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn AccVerRavv '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property AccVerRavv(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.AccVerRavvColumn), Me.dt740_030.AccVerRavvColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn OpzDedIRAP  '.
    '''</summary>
    Public Property OpzDedIRAP() As Short
      Get
        Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_030.OpzDedIRAPColumn), Me.dt740_030.OpzDedIRAPColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Same rule as Rivalsa: only 0, 1 or 2 are stored. Any other value shows a message and
        ' leaves the column unchanged.
        If Not "0|1|2".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna OpzDedIRAP della tabella 740_030", value.ToString))
        Else
          MyBase.SetField(MyBase.Item(Me.dt740_030.OpzDedIRAPColumn), value, Me.dt740_030.OpzDedIRAPColumn.ColumnName)
        End If
      End Set
    End Property

    '''<summary>
    '''Represents strongly named DataColumn CR7Res '.
    '''</summary>
    Public Property CR7Res() As Long
      Get
        ' CR7Res and CR7DiCui are separate columns with their own accessors. Nothing in this row
        ' keeps one consistent with the other.
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CR7ResColumn), Me.dt740_030.CR7ResColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.CR7ResColumn), value, Me.dt740_030.CR7ResColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn CR7Res '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property CR7Res(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CR7ResColumn), Me.dt740_030.CR7ResColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn CR7DiCui '.
    '''</summary>
    Public Property CR7DiCui() As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CR7DiCuiColumn), Me.dt740_030.CR7DiCuiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.CR7DiCuiColumn), value, Me.dt740_030.CR7DiCuiColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn CR7DiCui '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property CR7DiCui(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CR7DiCuiColumn), Me.dt740_030.CR7DiCuiColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn CR9Res '.
    '''</summary>
    Public Property CR9Res() As Long
      Get
        ' CR9Res and CR9DiCui are separate columns. Nothing in this row keeps one consistent
        ' with the other.
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CR9ResColumn), Me.dt740_030.CR9ResColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.CR9ResColumn), value, Me.dt740_030.CR9ResColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Represents strongly named DataColumn CR9Res '.
    ''' </summary>
    ''' <param name="bolNegative">Se True, ritorna il valore dello scostamento cambiato di segno</param>
    Public ReadOnly Property CR9Res(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CR9ResColumn), Me.dt740_030.CR9ResColumn.ColumnName, bolNegative)
      End Get
    End Property

    '''<summary>
    '''Represents strongly named DataColumn CR9DiCui '.
    '''</summary>
    Public Overloads Property CR9DiCui() As Long
      Get
        ' Unlike the other numeric columns, this one has only the plain property and no
        ' read-only overload with a sign flag. Callers that need the reversed sign must negate
        ' the result themselves.
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_030.CR9DiCuiColumn), Me.dt740_030.CR9DiCuiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_030.CR9DiCuiColumn), value, Me.dt740_030.CR9DiCuiColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
