' Typed accessors for the columns of table 740_009, as a partial row class inside the ds740_009
' dataset. Every property finds its column through the row's dt740_009 table reference. Reads pass
' the current cell value, taken with the row indexer, and the column name to a typed getter from
' DataRowBase. Writes pass the new value and the column name to SetField. Long and Decimal columns
' also have a read-only overload that passes a caller-chosen bolNegative flag where the plain
' getter passes False. Three Short setters accept only a fixed set of digits and show a message
' instead of writing anything else.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
  Inherits DataSetBase
#Region "Class _740_009RowBase"
  Partial Public Class _740_009Row
    Inherits DataRowBase


#Region "Properties"
    ''' <summary>
    ''' String columns follow a single pattern. The getter hands GetFieldString both the raw cell
    ''' value and the column name, and the setter does the same through SetField. How nulls or empty
    ''' text are turned into a String depends on those base-class helpers, not on this property.
    ''' </summary>
    Public Property FLAG As String
      Get
        ' Me(column) is the DataRow indexer, so the helper receives the stored object, which may
        ' be DBNull, rather than a value that has already been converted.
        Return Me.GetFieldString(Me(Me.dt740_009.FLAGColumn), Me.dt740_009.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_009.FLAGColumn), Value, Me.dt740_009.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_009.DatVarColumn), Me.dt740_009.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_009.DatVarColumn), Value, Me.dt740_009.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_009.OraVarColumn), Me.dt740_009.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_009.OraVarColumn), Value, Me.dt740_009.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_009.FlagEditColumn), Me.dt740_009.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_009.FlagEditColumn), Value, Me.dt740_009.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadre As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_009.ChiavePadreColumn), Me.dt740_009.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_009.ChiavePadreColumn), Value, Me.dt740_009.ChiavePadreColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_009.ChiaveCustomColumn), Me.dt740_009.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_009.ChiaveCustomColumn), Value, Me.dt740_009.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Calc_P is stored as a Short and read through GetFieldShort. Unlike the Long columns,
    ''' GetFieldShort takes no sign flag.
    ''' </summary>
    Public Property Calc_P As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_009.Calc_PColumn), Me.dt740_009.Calc_PColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The check is a substring test on the text "0|1|2", so only the digits 0, 1 and 2 match.
        ' For example, 3 gives "3" and 12 gives "12", and neither appears in that text, so both
        ' are rejected. A negative value such as -1 gives "-1", which is also absent.
        If Not _
          ("0|1|2").Contains(Value.ToString) Then
          ' Exit Property skips the SetField call below. A rejected value therefore leaves the
          ' column unchanged and raises no exception. The caller only sees a modal message box,
          ' which also means this setter needs an interactive session to report the problem.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_P della tabella 740_009", Value.ToString)) : Exit Property
        End If
        Me.SetField(Me(Me.dt740_009.Calc_PColumn), Value, Me.dt740_009.Calc_PColumn.ColumnName)
      End Set
    End Property
    Public Property ForzaQuadro As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_009.ForzaQuadroColumn), Me.dt740_009.ForzaQuadroColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_009.ForzaQuadroColumn), Value, Me.dt740_009.ForzaQuadroColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Provenienza is a Short like Calc_P, but its setter has no list of allowed values. Any Short
    ''' reaches SetField.
    ''' </summary>
    Public Property Provenienza As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_009.ProvenienzaColumn), Me.dt740_009.ProvenienzaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt740_009.ProvenienzaColumn), Value, Me.dt740_009.ProvenienzaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Each Long column has two properties. This parameterless one is read-write and always passes
    ''' False as the third GetFieldlong argument. A plain assignment such as row.P1DiCui1 = 100
    ''' resolves to this property, because the other overload is read-only.
    ''' </summary>
    Public Property P1DiCui1 As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P1DiCui1Column), Me.dt740_009.P1DiCui1Column.ColumnName,False)
      End Get

      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P1DiCui1Column), Value, Me.dt740_009.P1DiCui1Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload, selected by supplying an argument, for example row.P1DiCui1(True). It
    ''' reads the same column and forwards bolNegative unchanged to GetFieldlong. The effect of the
    ''' flag is decided there.
    ''' </summary>
    Public ReadOnly Property P1DiCui1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P1DiCui1Column), Me.dt740_009.P1DiCui1Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same read-write and read-only pairing as P1DiCui1, applied to the P1Cal column.
    ''' </summary>
    Public Property P1Cal As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P1CalColumn), Me.dt740_009.P1CalColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P1CalColumn), Value, Me.dt740_009.P1CalColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P1Cal(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P1CalColumn), Me.dt740_009.P1CalColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P2Dic and P2Spe repeat the Long pairing. Both overloads of each property read the same
    ''' column, so they differ only in the flag passed to GetFieldlong.
    ''' </summary>
    Public Property P2Dic As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P2DicColumn), Me.dt740_009.P2DicColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P2DicColumn), Value, Me.dt740_009.P2DicColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P2Dic(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P2DicColumn), Me.dt740_009.P2DicColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P2Spe As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P2SpeColumn), Me.dt740_009.P2SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P2SpeColumn), Value, Me.dt740_009.P2SpeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P2Spe(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P2SpeColumn), Me.dt740_009.P2SpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P3Dis and P3 keep the same pairing. Writing through either setter affects only its own
    ''' column.
    ''' </summary>
    Public Property P3Dis As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P3DisColumn), Me.dt740_009.P3DisColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P3DisColumn), Value, Me.dt740_009.P3DisColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P3Dis(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P3DisColumn), Me.dt740_009.P3DisColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P3 As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P3Column), Me.dt740_009.P3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P3Column), Value, Me.dt740_009.P3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P3Column), Me.dt740_009.P3Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P4Rata accepts a wider set than Calc_P. The setter tests the value's text against
    ''' "0|1|2|3|4", so 0 to 4 are stored, while 5, or any value with two or more digits, is
    ''' rejected.
    ''' </summary>
    Public Property P4Rata As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_009.P4RataColumn), Me.dt740_009.P4RataColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not _
          ("0|1|2|3|4").Contains(Value.ToString) Then
          ' As with Calc_P, a rejected value shows the message and leaves the stored value as it
          ' was.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4Rata della tabella 740_009", Value.ToString)) : Exit Property
        End If
        Me.SetField(Me(Me.dt740_009.P4RataColumn), Value, Me.dt740_009.P4RataColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' P4Rim and P4Dic open the first P4 group of Long columns. Each one follows the pairing rule:
    ''' False for the plain getter, and the caller's flag for the overload.
    ''' </summary>
    Public Property P4Rim As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4RimColumn), Me.dt740_009.P4RimColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P4RimColumn), Value, Me.dt740_009.P4RimColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4Rim(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4RimColumn), Me.dt740_009.P4RimColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P4Dic As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4DicColumn), Me.dt740_009.P4DicColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P4DicColumn), Value, Me.dt740_009.P4DicColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4Dic(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4DicColumn), Me.dt740_009.P4DicColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P4Ali is the first Decimal column. It uses GetFieldDec with the same pairing, and the setter
    ''' passes a Decimal to SetField.
    ''' </summary>
    Public Property P4Ali As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_009.P4AliColumn), Me.dt740_009.P4AliColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt740_009.P4AliColumn), Value, Me.dt740_009.P4AliColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4Ali(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_009.P4AliColumn), Me.dt740_009.P4AliColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P4DiffFlag is a Short read through GetFieldShort. Its setter writes any value without a
    ''' range check, unlike P4Rata.
    ''' </summary>
    Public Property P4DiffFlag As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_009.P4DiffFlagColumn), Me.dt740_009.P4DiffFlagColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt740_009.P4DiffFlagColumn), Value, Me.dt740_009.P4DiffFlagColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' P4Diff is a Long column beside P4DiffFlag, with the usual read-write getter and read-only
    ''' flag overload.
    ''' </summary>
    Public Property P4Diff As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4DiffColumn), Me.dt740_009.P4DiffColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P4DiffColumn), Value, Me.dt740_009.P4DiffColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4Diff(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4DiffColumn), Me.dt740_009.P4DiffColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P4Spe ends the first P4 group and follows the same Long pairing.
    ''' </summary>
    Public Property P4Spe As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4SpeColumn), Me.dt740_009.P4SpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P4SpeColumn), Value, Me.dt740_009.P4SpeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4Spe(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4SpeColumn), Me.dt740_009.P4SpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The _2 properties repeat the first P4 group on separate columns. P4Rata_2 applies the same 0
    ''' to 4 check as P4Rata, so the two setters accept identical values.
    ''' </summary>
    Public Property P4Rata_2 As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_009.P4Rata_2Column), Me.dt740_009.P4Rata_2Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not _
          ("0|1|2|3|4").Contains(Value.ToString) Then
          ' A rejected value here reports the P4Rata_2 column name, and as in the other checks it
          ' skips the write.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4Rata_2 della tabella 740_009", Value.ToString)) : Exit Property
        End If
        Me.SetField(Me(Me.dt740_009.P4Rata_2Column), Value, Me.dt740_009.P4Rata_2Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' P4Rim_2 and P4Dic_2 mirror P4Rim and P4Dic. Reads go through GetFieldlong with False, or
    ''' with the caller's flag in the overload.
    ''' </summary>
    Public Property P4Rim_2 As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4Rim_2Column), Me.dt740_009.P4Rim_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P4Rim_2Column), Value, Me.dt740_009.P4Rim_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4Rim_2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4Rim_2Column), Me.dt740_009.P4Rim_2Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property P4Dic_2 As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4Dic_2Column), Me.dt740_009.P4Dic_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt740_009.P4Dic_2Column), Value, Me.dt740_009.P4Dic_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4Dic_2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_009.P4Dic_2Column), Me.dt740_009.P4Dic_2Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P4Ali_2 mirrors P4Ali as a Decimal pair built on GetFieldDec.
    ''' </summary>
    Public Property P4Ali_2 As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_009.P4Ali_2Column), Me.dt740_009.P4Ali_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt740_009.P4Ali_2Column), Value, Me.dt740_009.P4Ali_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4Ali_2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt740_009.P4Ali_2Column), Me.dt740_009.P4Ali_2Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P4DiffFlag_2 mirrors P4DiffFlag. It is a Short with no range check, so any value reaches
    ''' SetField. It has no matching P4Diff_2 Long property, so the second group ends here.
    ''' </summary>
    Public Property P4DiffFlag_2 As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_009.P4DiffFlag_2Column), Me.dt740_009.P4DiffFlag_2Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt740_009.P4DiffFlag_2Column), Value, Me.dt740_009.P4DiffFlag_2Column.ColumnName)
      End Set
    End Property

#End Region

  End Class
#End Region
End Class    
