' Adds typed accessors to the row class of a partial dataset, each reading or writing one column
' of the current row through helpers inherited from DataRowBase. Every read calls a GetField
' helper picked by the column's type (Short, Long, Decimal or String), passing the DataRow indexer
' value for the column and the column's name. Every write calls SetField with the same pair. Long
' and Decimal columns come in pairs: a read-write property whose getter passes False as the last
' argument, and a read-only overload that forwards a Boolean from the caller. Of the setters, only
' P6Rata_3 checks the value before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_609
  Inherits DataSetBase

  Partial Public Class _740_609Row
    Inherits DataRowBase

    ''' <summary>
    ''' Short column whose setter accepts only a fixed set of values; the getter applies no such
    ''' check, so a value already stored in the row is returned whatever it is.
    ''' </summary>
    Public Property P6Rata_3() As Short
      Get
        ' Short getters take no Boolean argument, unlike the Long and Decimal ones below.
        Return GetFieldShort(Item(dt740_609.P6Rata_3Column), dt740_609.P6Rata_3Column.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Contains is a substring test on the literal. For example, 3 becomes "3", which is found,
        ' so the write goes ahead, while 1 becomes "1", which is not found. Values such as 23 or
        ' -2 are not substrings either, so only 0, 2, 3 and 4 pass.
        If Not "0|2|3|4".Contains(value.ToString) Then
          ' The message is shown in Italian, names the rejected value and the column, and is a
          ' modal box. The caller gets no exception and no return code, so it cannot tell in code
          ' that the write was skipped.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P6Rata_3 della tabella 740_609", value.ToString))
          ' Leaving here means SetField never runs, so the row keeps its previous value for this
          ' column.
          Exit Property
        End If

        ' Reached only by values that passed the check above.
        SetField(Item(dt740_609.P6Rata_3Column), value, dt740_609.P6Rata_3Column.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' Read-write form of the Long column. Its getter always passes False as the last argument to
    ''' GetFieldLong.
    ''' </summary>
    Public Property P6Dic_3() As Long
      Get
        Return GetFieldLong(Item(dt740_609.P6Dic_3Column), dt740_609.P6Dic_3Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Item(dt740_609.P6Dic_3Column), value, dt740_609.P6Dic_3Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Overload by parameter of the property above. It reads the same column but hands the caller's
    ''' flag to GetFieldLong, so any change to the column or helper must be made in both getters.
    ''' </summary>
    Public ReadOnly Property P6Dic_3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Item(dt740_609.P6Dic_3Column), dt740_609.P6Dic_3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Short column with no value check in the setter: any Short, including negatives, is written
    ''' as given.
    ''' </summary>
    Public Property P7CalcTotInt() As Short
      Get
        Return GetFieldShort(Item(dt740_609.P7CalcTotIntColumn), dt740_609.P7CalcTotIntColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Item(dt740_609.P7CalcTotIntColumn), value, dt740_609.P7CalcTotIntColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same shape as P7CalcTotInt. Nothing here ties the two columns together, so each must be set
    ''' on its own.
    ''' </summary>
    Public Property P7MutuoCont() As Short
      Get
        Return GetFieldShort(Item(dt740_609.P7MutuoContColumn), dt740_609.P7MutuoContColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Item(dt740_609.P7MutuoContColumn), value, dt740_609.P7MutuoContColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Decimal column. The plain getter fixes the flag to False, and the read-only overload below
    ''' lets the caller choose it.
    ''' </summary>
    Public Property P7CostoAcqImmo() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7CostoAcqImmoColumn), dt740_609.P7CostoAcqImmoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7CostoAcqImmoColumn), value, dt740_609.P7CostoAcqImmoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Shares the column with the read-write P7CostoAcqImmo and adds no setter, so writes always go
    ''' through the parameterless form.
    ''' </summary>
    Public ReadOnly Property P7CostoAcqImmo(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7CostoAcqImmoColumn), dt740_609.P7CostoAcqImmoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column in the same read-write plus read-only-overload pair as P7CostoAcqImmo.
    ''' </summary>
    Public Property P7InteressiPagati() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7InteressiPagatiColumn), dt740_609.P7InteressiPagatiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7InteressiPagatiColumn), value, dt740_609.P7InteressiPagatiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7InteressiPagati(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7InteressiPagatiColumn), dt740_609.P7InteressiPagatiColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column. The setter writes whatever Decimal it receives, with no range or sign check
    ''' here.
    ''' </summary>
    Public Property P7CapitaleMutuo() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7CapitaleMutuoColumn), dt740_609.P7CapitaleMutuoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7CapitaleMutuoColumn), value, dt740_609.P7CapitaleMutuoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7CapitaleMutuo(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7CapitaleMutuoColumn), dt740_609.P7CapitaleMutuoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column following the same pair pattern. Both getters name the same column object.
    ''' </summary>
    Public Property P7CapRimb() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7CapRimbColumn), dt740_609.P7CapRimbColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7CapRimbColumn), value, dt740_609.P7CapRimbColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7CapRimb(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7CapRimbColumn), dt740_609.P7CapRimbColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column. Reading with the overload never writes to the row.
    ''' </summary>
    Public Property P7CapNewMutuo() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7CapNewMutuoColumn), dt740_609.P7CapNewMutuoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7CapNewMutuoColumn), value, dt740_609.P7CapNewMutuoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7CapNewMutuo(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7CapNewMutuoColumn), dt740_609.P7CapNewMutuoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column. The parameterless getter is equivalent to calling the overload with False.
    ''' </summary>
    Public Property P7Int() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7IntColumn), dt740_609.P7IntColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7IntColumn), value, dt740_609.P7IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7Int(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7IntColumn), dt740_609.P7IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column in the same pair pattern as the ones above.
    ''' </summary>
    Public Property P7OnAcc() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7OnAccColumn), dt740_609.P7OnAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7OnAccColumn), value, dt740_609.P7OnAccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7OnAcc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7OnAccColumn), dt740_609.P7OnAccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column. The value is passed unchanged to SetField, with no rounding in this class.
    ''' </summary>
    Public Property P7Ali() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7AliColumn), dt740_609.P7AliColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7AliColumn), value, dt740_609.P7AliColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7Ali(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7AliColumn), dt740_609.P7AliColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long column. It uses GetFieldLong rather than GetFieldDec, so callers receive a whole number
    ''' type.
    ''' </summary>
    Public Property P7Dic() As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7DicColumn), dt740_609.P7DicColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Item(dt740_609.P7DicColumn), value, dt740_609.P7DicColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7Dic(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7DicColumn), dt740_609.P7DicColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long column with the same read-write and read-only overload pair.
    ''' </summary>
    Public Property P7Spe() As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7SpeColumn), dt740_609.P7SpeColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Item(dt740_609.P7SpeColumn), value, dt740_609.P7SpeColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7Spe(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7SpeColumn), dt740_609.P7SpeColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long column distinct from P7Dic; setting one leaves the other unchanged.
    ''' </summary>
    Public Property P7Dic2() As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7Dic2Column), dt740_609.P7Dic2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Item(dt740_609.P7Dic2Column), value, dt740_609.P7Dic2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7Dic2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7Dic2Column), dt740_609.P7Dic2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long column distinct from P7Spe, stored and read independently.
    ''' </summary>
    Public Property P7Spe2() As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7Spe2Column), dt740_609.P7Spe2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Item(dt740_609.P7Spe2Column), value, dt740_609.P7Spe2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7Spe2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7Spe2Column), dt740_609.P7Spe2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long column. Nothing in this class computes it, so its value is only what a caller last
    ''' wrote through SetField.
    ''' </summary>
    Public Property P7ImpCalc() As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7ImpCalcColumn), dt740_609.P7ImpCalcColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Item(dt740_609.P7ImpCalcColumn), value, dt740_609.P7ImpCalcColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7ImpCalc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7ImpCalcColumn), dt740_609.P7ImpCalcColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long column in the same pair pattern as the other Long fields.
    ''' </summary>
    Public Property P7Detr_r1() As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7Detr_r1Column), dt740_609.P7Detr_r1Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Item(dt740_609.P7Detr_r1Column), value, dt740_609.P7Detr_r1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7Detr_r1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Item(dt740_609.P7Detr_r1Column), dt740_609.P7Detr_r1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' String column. It has no Boolean overload, and the setter passes the string to SetField
    ''' without any check here.
    ''' </summary>
    Public Property P7NoAbPrinc() As String
      Get
        Return GetFieldString(Item(dt740_609.P7NoAbPrincColumn), dt740_609.P7NoAbPrincColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Item(dt740_609.P7NoAbPrincColumn), value, dt740_609.P7NoAbPrincColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' First of the columns with the P7B prefix, which repeat several P7 names with their own
    ''' columns. Writing one of them never changes its P7 counterpart.
    ''' </summary>
    Public Property P7BCalcTotInt() As Short
      Get
        Return GetFieldShort(Item(dt740_609.P7BCalcTotIntColumn), dt740_609.P7BCalcTotIntColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Item(dt740_609.P7BCalcTotIntColumn), value, dt740_609.P7BCalcTotIntColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Short column with no value check, unlike P6Rata_3.
    ''' </summary>
    Public Property P7BMutuoCont() As Short
      Get
        Return GetFieldShort(Item(dt740_609.P7BMutuoContColumn), dt740_609.P7BMutuoContColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Item(dt740_609.P7BMutuoContColumn), value, dt740_609.P7BMutuoContColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Decimal column paired with a read-only overload, like P7CostoAcqImmo but stored separately.
    ''' </summary>
    Public Property P7BCostoAcqImmo() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7BCostoAcqImmoColumn), dt740_609.P7BCostoAcqImmoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7BCostoAcqImmoColumn), value, dt740_609.P7BCostoAcqImmoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7BCostoAcqImmo(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7BCostoAcqImmoColumn), dt740_609.P7BCostoAcqImmoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column, independent of P7InteressiPagati.
    ''' </summary>
    Public Property P7BInteressiPagati() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7BInteressiPagatiColumn), dt740_609.P7BInteressiPagatiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7BInteressiPagatiColumn), value, dt740_609.P7BInteressiPagatiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property P7BInteressiPagati(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7BInteressiPagatiColumn), dt740_609.P7BInteressiPagatiColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column, independent of P7CapitaleMutuo. It uses the same pattern of setter and
    ''' parameterless getter.
    ''' </summary>
    Public Property P7BCapitaleMutuo() As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7BCapitaleMutuoColumn), dt740_609.P7BCapitaleMutuoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Item(dt740_609.P7BCapitaleMutuoColumn), value, dt740_609.P7BCapitaleMutuoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Last overload in the class. Like the others, it forwards the caller's flag to GetFieldDec
    ''' for the same column as the property above.
    ''' </summary>
    Public ReadOnly Property P7BCapitaleMutuo(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Item(dt740_609.P7BCapitaleMutuoColumn), dt740_609.P7BCapitaleMutuoColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
