' Typed accessors for one data row expose each column of the 740_030 table as a Long, Short or
' Decimal property, reading and writing through helpers inherited from the framework row base
' class. Each Long or Decimal column has two properties. The read-write one always passes False as
' the bolNegative flag, while a read-only overload with the same name forwards the caller's flag
' unchanged to the same getter. Every setter stores through SetField(Of T), giving it both the
' cell and the column name. The two Short columns, TipoCalcolo and Calc_RavvAcc, check the
' incoming value against a fixed list of allowed codes before storing it.
Partial Public Class ds740_030
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _740_030Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The getter is the same as calling CR31SisAcc(False), so code that needs the other flag value
    ''' must use the read-only overload below.
    ''' </summary>
    Public Property CR31SisAcc As Long
      Get
        ' Me(column) gives the helper the cell value, and the column name is passed separately, so
        ' the helper receives the name without looking it up from the value.
        Return GetFieldlong(Me(dt740_030.CR31SisAccColumn), dt740_030.CR31SisAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The value goes straight to SetField with no range or sign check, so any Long is accepted
        ' here.
        SetField(Of Long)(Me(dt740_030.CR31SisAccColumn), value, dt740_030.CR31SisAccColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' VB lets a property be overloaded by its parameter list, so this read-only form sits beside
    ''' the parameterless one. It has no setter, and writes must use the parameterless property.
    ''' </summary>
    Public ReadOnly Property CR31SisAcc(ByVal bolNegative As Boolean) As Long
      Get
        ' bolNegative is forwarded as given. This is the only place in the pair where the caller
        ' decides the flag.
        Return GetFieldlong(Me(dt740_030.CR31SisAccColumn), dt740_030.CR31SisAccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31AcademyRes As Long
      Get
        ' Same pattern as CR31SisAcc: the value is read through GetFieldlong with False for the
        ' flag.
        Return GetFieldlong(Me(dt740_030.CR31AcademyResColumn), dt740_030.CR31AcademyResColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31AcademyResColumn), value, dt740_030.CR31AcademyResColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31AcademyRes(ByVal bolNegative As Boolean) As Long
      Get
        ' The caller's flag reaches GetFieldlong unchanged, so CR31AcademyRes(False) returns the
        ' same as the parameterless property.
        Return GetFieldlong(Me(dt740_030.CR31AcademyResColumn), dt740_030.CR31AcademyResColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31AcademyAltaRes As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31AcademyAltaResColumn), dt740_030.CR31AcademyAltaResColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31AcademyAltaResColumn), value, dt740_030.CR31AcademyAltaResColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31AcademyAltaRes(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31AcademyAltaResColumn), dt740_030.CR31AcademyAltaResColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31BonificaRata As Long
      Get
        ' Read with the fixed False flag, matching every other parameterless getter in this class.
        Return GetFieldlong(Me(dt740_030.CR31BonificaRataColumn), dt740_030.CR31BonificaRataColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31BonificaRataColumn), value, dt740_030.CR31BonificaRataColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31BonificaRata(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31BonificaRataColumn), dt740_030.CR31BonificaRataColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31AcademyRata As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31AcademyRataColumn), dt740_030.CR31AcademyRataColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31AcademyRataColumn), value, dt740_030.CR31AcademyRataColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31AcademyRata(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31AcademyRataColumn), dt740_030.CR31AcademyRataColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31AcademyAltaRata As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31AcademyAltaRataColumn), dt740_030.CR31AcademyAltaRataColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Like every Long setter here, this one does no validation; only the two Short columns
        ' below restrict their values.
        SetField(Of Long)(Me(dt740_030.CR31AcademyAltaRataColumn), value, dt740_030.CR31AcademyAltaRataColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31AcademyAltaRata(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31AcademyAltaRataColumn), dt740_030.CR31AcademyAltaRataColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31CrImpNeg As Long
      Get
        ' The column name contains "Neg", but it is still read with bolNegative False like the
        ' rest. Only the overload lets the caller change the flag.
        Return GetFieldlong(Me(dt740_030.CR31CrImpNegColumn), dt740_030.CR31CrImpNegColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31CrImpNegColumn), value, dt740_030.CR31CrImpNegColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31CrImpNeg(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CrImpNegColumn), dt740_030.CR31CrImpNegColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31CrImpNegDiCui As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CrImpNegDiCuiColumn), dt740_030.CR31CrImpNegDiCuiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31CrImpNegDiCuiColumn), value, dt740_030.CR31CrImpNegDiCuiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31CrImpNegDiCui(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CrImpNegDiCuiColumn), dt740_030.CR31CrImpNegDiCuiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31CredImpConcil As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CredImpConcilColumn), dt740_030.CR31CredImpConcilColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31CredImpConcilColumn), value, dt740_030.CR31CredImpConcilColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31CredImpConcil(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CredImpConcilColumn), dt740_030.CR31CredImpConcilColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31CompenzazCod16 As Long
      Get
        ' Each column is reached through its own dt740_030 column object. Renaming a column means
        ' changing both the cell lookup and the name argument, which the code keeps in step.
        Return GetFieldlong(Me(dt740_030.CR31CompenzazCod16Column), dt740_030.CR31CompenzazCod16Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31CompenzazCod16Column), value, dt740_030.CR31CompenzazCod16Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31CompenzazCod16(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CompenzazCod16Column), dt740_030.CR31CompenzazCod16Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31CredImpContUni As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CredImpContUniColumn), dt740_030.CR31CredImpContUniColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31CredImpContUniColumn), value, dt740_030.CR31CredImpContUniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31CredImpContUni(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CredImpContUniColumn), dt740_030.CR31CredImpContUniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR31CompensazCod18 As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CompensazCod18Column), dt740_030.CR31CompensazCod18Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CR31CompensazCod18Column), value, dt740_030.CR31CompensazCod18Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR31CompensazCod18(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CR31CompensazCod18Column), dt740_030.CR31CompensazCod18Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccPrecRT As Long
      Get
        ' This getter uses the same GetFieldlong path as the CR31 columns.
        Return GetFieldlong(Me(dt740_030.EccPrecRTColumn), dt740_030.EccPrecRTColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.EccPrecRTColumn), value, dt740_030.EccPrecRTColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccPrecRT(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.EccPrecRTColumn), dt740_030.EccPrecRTColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccPrecVART As Long
      Get
        Return GetFieldlong(Me(dt740_030.EccPrecVARTColumn), dt740_030.EccPrecVARTColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.EccPrecVARTColumn), value, dt740_030.EccPrecVARTColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccPrecVART(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.EccPrecVARTColumn), dt740_030.EccPrecVARTColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CompF24RT As Long
      Get
        ' This is the last Long column. The Short and Decimal columns after it use their own
        ' type-specific helpers.
        Return GetFieldlong(Me(dt740_030.CompF24RTColumn), dt740_030.CompF24RTColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Of Long)(Me(dt740_030.CompF24RTColumn), value, dt740_030.CompF24RTColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CompF24RT(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_030.CompF24RTColumn), dt740_030.CompF24RTColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Unlike the Long and Decimal columns, this one has no bolNegative overload.
    ''' </summary>
    Public Property TipoCalcolo As Short
      Get
        ' GetFieldShort takes only the cell and the name, with no flag.
        Return GetFieldShort(Me(dt740_030.TipoCalcoloColumn), dt740_030.TipoCalcoloColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The allowed codes are split from a pipe-separated literal on every assignment, giving
        ' the array {"0","1","2"}. Adding a code means extending this string.
        Dim vals As String() = "0|1|2".Split("|"c)
        ' The check compares text, not numbers: value 2 becomes "2" and is found, while 3 becomes
        ' "3" and -1 becomes "-1", and both are rejected. Contains is the LINQ extension over the
        ' string array.
        If Not vals.Contains(value.ToString()) Then
          ' A rejected value opens a modal message box instead of raising an exception. The setter
          ' then returns normally and the stored value is left as it was, so a caller can only
          ' detect the rejection by reading the property back.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoCalcolo della tabella 740_030", value.ToString()))
        Else
          ' Storing happens only on this branch, after the value has passed the check above.
          SetField(Of Short)(Me(dt740_030.TipoCalcoloColumn), value, dt740_030.TipoCalcoloColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Calc_RavvAcc As Short
      Get
        ' The getter has no check, so whatever the column already holds is returned, even a value
        ' outside 0 to 2 that was loaded some other way.
        Return GetFieldShort(Me(dt740_030.Calc_RavvAccColumn), dt740_030.Calc_RavvAccColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Only "0" and "1" are allowed here, so for example value 2 is rejected with the message
        ' box.
        Dim vals As String() = "0|1".Split("|"c)
        If Not vals.Contains(value.ToString()) Then
          ' The message names the column and table so the user can tell which combo rejected the
          ' value. The field stays unchanged.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_RavvAcc della tabella 740_030", value.ToString()))
        Else
          ' A value is written only after passing the 0/1 check.
          SetField(Of Short)(Me(dt740_030.Calc_RavvAccColumn), value, dt740_030.Calc_RavvAccColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' The Decimal columns follow the Long pattern but read through GetFieldDec, passing False in
    ''' the parameterless getter.
    ''' </summary>
    Public Property IAccIrpef_Dov As Decimal
      Get
        Return GetFieldDec(Me(dt740_030.IAccIrpef_DovColumn), dt740_030.IAccIrpef_DovColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        ' SetField(Of Decimal) stores the value exactly as given, with no rounding or range check
        ' here.
        SetField(Of Decimal)(Me(dt740_030.IAccIrpef_DovColumn), value, dt740_030.IAccIrpef_DovColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The caller's flag is forwarded to GetFieldDec, mirroring the Long overloads.
    ''' </summary>
    Public ReadOnly Property IAccIrpef_Dov(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_030.IAccIrpef_DovColumn), dt740_030.IAccIrpef_DovColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IIAccIrpef_Dov As Decimal
      Get
        Return GetFieldDec(Me(dt740_030.IIAccIrpef_DovColumn), dt740_030.IIAccIrpef_DovColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_030.IIAccIrpef_DovColumn), value, dt740_030.IIAccIrpef_DovColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property IIAccIrpef_Dov(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_030.IIAccIrpef_DovColumn), dt740_030.IIAccIrpef_DovColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IAccIrpef_Prec As Decimal
      Get
        ' Same Decimal read path, with the fixed False flag.
        Return GetFieldDec(Me(dt740_030.IAccIrpef_PrecColumn), dt740_030.IAccIrpef_PrecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_030.IAccIrpef_PrecColumn), value, dt740_030.IAccIrpef_PrecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property IAccIrpef_Prec(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_030.IAccIrpef_PrecColumn), dt740_030.IAccIrpef_PrecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IIAccIrpef_Prec As Decimal
      Get
        Return GetFieldDec(Me(dt740_030.IIAccIrpef_PrecColumn), dt740_030.IIAccIrpef_PrecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        ' This is a plain Decimal write like the other Decimal setters.
        SetField(Of Decimal)(Me(dt740_030.IIAccIrpef_PrecColumn), value, dt740_030.IIAccIrpef_PrecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property IIAccIrpef_Prec(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_030.IIAccIrpef_PrecColumn), dt740_030.IIAccIrpef_PrecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IAccIrpef_Ric As Decimal
      Get
        ' This is the last column in the row: a read-write Decimal accessor with the usual False
        ' flag.
        Return GetFieldDec(Me(dt740_030.IAccIrpef_RicColumn), dt740_030.IAccIrpef_RicColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_030.IAccIrpef_RicColumn), value, dt740_030.IAccIrpef_RicColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property IAccIrpef_Ric(ByVal bolNegative As Boolean) As Decimal
      Get
        ' The overload passes bolNegative through to GetFieldDec, and IAccIrpef_Ric(False) equals
        ' the parameterless getter.
        Return GetFieldDec(Me(dt740_030.IAccIrpef_RicColumn), dt740_030.IAccIrpef_RicColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
