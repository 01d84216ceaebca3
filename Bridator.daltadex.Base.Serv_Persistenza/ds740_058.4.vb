' Adds typed accessors to the row class of the ds740_058 data set, so callers read and write table
' 740_058 columns as Long, Short, Decimal or String values instead of raw field objects. Every
' getter passes the row's value for a column and that column's name to a typed helper:
' GetFieldlong, GetFieldShort, GetFieldDec or GetFieldString. Every setter hands the new value and
' the column name to SetField of the matching type. Each Long and Decimal column also has a
' read-only overload that takes bolNegative and passes it unchanged to the same helper. Four Short
' columns check an incoming value against a fixed list before writing; on a miss they show a
' message box and leave the field as it was.
Partial Public Class ds740_058
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _740_058Row
    Inherits [Bridator].Framework.Base.Serv_DefBase.DataRowBase

    '****************************************************************
    '* Col.LM09c2
    '****************************************************************
    Public ReadOnly Property LM9c2(bolNegative As Boolean) As Long
      Get
        ' Visual Basic lets a property be overloaded by its parameter list, so LM9c2(True) and
        ' LM9c2(False) both resolve to this getter. bolNegative is passed as-is as the third
        ' argument of GetFieldlong, and the row's value and the column name come first.
        Return GetFieldlong(Me(dt740_058.LM9c2Column), dt740_058.LM9c2Column.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM9c3
    '****************************************************************
    Public Property LM9c3 As Long
      Get
        ' Reads through the two-argument GetFieldlong. It gets the row's value for LM9c3 through
        ' the default indexer Me(column), plus the column's name. The column object is fetched
        ' from dt740_058 on each access and is not cached in the row.
        Return GetFieldlong(Me(dt740_058.LM9c3Column), dt740_058.LM9c3Column.ColumnName)
      End Get
      Set
        ' Writes with SetField(Of Long), which receives the current field value, the caller's Long
        ' and the column name. No range or sign check happens here, unlike the combo-backed Short
        ' columns further down.
        SetField(Of Long)(Me(dt740_058.LM9c3Column), value, dt740_058.LM9c3Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same column as the writable LM9c3 above, read through the three-argument GetFieldlong. This
    ''' form has no setter, so every assignment must go through the parameterless property.
    ''' </summary>
    Public ReadOnly Property LM9c3(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM9c3Column), dt740_058.LM9c3Column.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM10
    '****************************************************************
    Public Property LM10 As Long
      Get
        ' Same get/set shape as LM9c3; only the column object taken from dt740_058 changes. When
        ' copying this block for a new column, keep the indexer column and the ColumnName argument
        ' pointing at the same column in all three places.
        Return GetFieldlong(Me(dt740_058.LM10Column), dt740_058.LM10Column.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM10Column), value, dt740_058.LM10Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM10(bolNegative As Boolean) As Long
      Get
        ' The flagged form reads the same stored value as the LM10 getter above; only the extra
        ' argument to GetFieldlong differs.
        Return GetFieldlong(Me(dt740_058.LM10Column), dt740_058.LM10Column.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM11
    '****************************************************************
    Public Property LM11 As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM11Column), dt740_058.LM11Column.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM11Column), value, dt740_058.LM11Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM11(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM11Column), dt740_058.LM11Column.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM1DatCesAtt
    '****************************************************************
    Public Property LM1DatCesAtt As String
      Get
        ' String columns use GetFieldString and SetField(Of String) and have no bolNegative
        ' overload. The setter stores whatever string it receives, with no length or format check
        ' in this class.
        Return GetFieldString(Me(dt740_058.LM1DatCesAttColumn), dt740_058.LM1DatCesAttColumn.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.LM1DatCesAttColumn), value, dt740_058.LM1DatCesAttColumn.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.DesAt
    '****************************************************************
    Public Property DesAt As String
      Get
        Return GetFieldString(Me(dt740_058.DesAtColumn), dt740_058.DesAtColumn.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.DesAtColumn), value, dt740_058.DesAtColumn.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM3DaUnicoOld
    '****************************************************************
    Public Property LM3DaUnicoOld As Long
      Get
        ' Long column with the usual pair of forms: a read/write property without parameters and a
        ' read-only flagged overload.
        Return GetFieldlong(Me(dt740_058.LM3DaUnicoOldColumn), dt740_058.LM3DaUnicoOldColumn.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM3DaUnicoOldColumn), value, dt740_058.LM3DaUnicoOldColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM3DaUnicoOld(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM3DaUnicoOldColumn), dt740_058.LM3DaUnicoOldColumn.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM3DaContab
    '****************************************************************
    Public Property LM3DaContab As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM3DaContabColumn), dt740_058.LM3DaContabColumn.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM3DaContabColumn), value, dt740_058.LM3DaContabColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM3DaContab(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM3DaContabColumn), dt740_058.LM3DaContabColumn.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM5_AltCompNeg
    '****************************************************************
    Public Property LM5_AltCompNeg As Long
      Get
        ' Whatever its name suggests, nothing in this class enforces a sign on LM5_AltCompNeg; the
        ' setter writes any Long as given.
        Return GetFieldlong(Me(dt740_058.LM5_AltCompNegColumn), dt740_058.LM5_AltCompNegColumn.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM5_AltCompNegColumn), value, dt740_058.LM5_AltCompNegColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM5_AltCompNeg(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM5_AltCompNegColumn), dt740_058.LM5_AltCompNegColumn.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM06_PerdIll
    '****************************************************************
    Public Property LM06_PerdIll As String
      Get
        ' String column with no overload and no validation; the setter accepts any string.
        Return GetFieldString(Me(dt740_058.LM06_PerdIllColumn), dt740_058.LM06_PerdIllColumn.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.LM06_PerdIllColumn), value, dt740_058.LM06_PerdIllColumn.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM07_Flag
    '****************************************************************
    Public Property LM07_Flag As Short
      Get
        ' LM07_Flag is a Short read with GetFieldShort. Unlike the four combo-backed Short columns
        ' below, its setter accepts any Short value.
        Return GetFieldShort(Me(dt740_058.LM07_FlagColumn), dt740_058.LM07_FlagColumn.ColumnName)
      End Get
      Set
        SetField(Of Short)(Me(dt740_058.LM07_FlagColumn), value, dt740_058.LM07_FlagColumn.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM07_IVS
    '****************************************************************
    Public Property LM07_IVS As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM07_IVSColumn), dt740_058.LM07_IVSColumn.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM07_IVSColumn), value, dt740_058.LM07_IVSColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM07_IVS(bolNegative As Boolean) As Long
      Get
        ' Flagged read of LM07_IVS, built the same way as the other Long overloads.
        Return GetFieldlong(Me(dt740_058.LM07_IVSColumn), dt740_058.LM07_IVSColumn.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM07_Altri
    '****************************************************************
    Public Property LM07_Altri As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM07_AltriColumn), dt740_058.LM07_AltriColumn.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM07_AltriColumn), value, dt740_058.LM07_AltriColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM07_Altri(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM07_AltriColumn), dt740_058.LM07_AltriColumn.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.CessazioneCPB
    '****************************************************************
    Public Property CessazioneCPB As Short
      Get
        ' GetFieldshort here and GetFieldShort above are the same helper, because Visual Basic
        ' identifiers are not case-sensitive.
        Return GetFieldshort(Me(dt740_058.CessazioneCPBColumn), dt740_058.CessazioneCPBColumn.ColumnName)
      End Get
      Set
        ' Membership test is a substring search for the value's decimal text in the pipe-separated
        ' list. 3 gives "3", which is found, so the write goes ahead. 7 gives "7" and -1 gives
        ' "-1", and neither is found. A two-digit value such as 12 is also not found, because
        ' every pair of digits in the list is split by a pipe.
        If Not ("0|1|2|3|4".Contains(value.ToString)) Then
          ' A rejected value is reported through a modal MsgBox naming the value, the column and
          ' the table, not through an exception. Code that assigns the property therefore cannot
          ' tell from the call that the write was skipped.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CessazioneCPB della tabella 740_058", value.ToString))
          ' Leaving the setter here skips SetField, so the field keeps its previous value.
          Exit Property
        End If
        ' Reached only for values 0 through 4.
        SetField(Of Short)(Me(dt740_058.CessazioneCPBColumn), value, dt740_058.CessazioneCPBColumn.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.DecadenzaCPB
    '****************************************************************
    Public Property DecadenzaCPB As Short
      Get
        Return GetFieldshort(Me(dt740_058.DecadenzaCPBColumn), dt740_058.DecadenzaCPBColumn.ColumnName)
      End Get
      Set
        ' Same check with a longer list: 0 through 5 are written. 5 is accepted here but refused
        ' by CessazioneCPB.
        If Not ("0|1|2|3|4|5".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DecadenzaCPB della tabella 740_058", value.ToString))
          Exit Property
        End If
        ' Reached only for values 0 through 5; the value goes to SetField(Of Short) unchanged.
        SetField(Of Short)(Me(dt740_058.DecadenzaCPBColumn), value, dt740_058.DecadenzaCPBColumn.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM21c1
    '****************************************************************
    Public Property LM21c1 As String
      Get
        ' First of several String columns that follow the plain GetFieldString/SetField(Of String)
        ' pair.
        Return GetFieldString(Me(dt740_058.LM21c1Column), dt740_058.LM21c1Column.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.LM21c1Column), value, dt740_058.LM21c1Column.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM21c2
    '****************************************************************
    Public Property LM21c2 As String
      Get
        Return GetFieldString(Me(dt740_058.LM21c2Column), dt740_058.LM21c2Column.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.LM21c2Column), value, dt740_058.LM21c2Column.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM21c3
    '****************************************************************
    Public Property LM21c3 As String
      Get
        Return GetFieldString(Me(dt740_058.LM21c3Column), dt740_058.LM21c3Column.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.LM21c3Column), value, dt740_058.LM21c3Column.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM21c4
    '****************************************************************
    Public Property LM21c4 As String
      Get
        Return GetFieldString(Me(dt740_058.LM21c4Column), dt740_058.LM21c4Column.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.LM21c4Column), value, dt740_058.LM21c4Column.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM22c1
    '****************************************************************
    Public Property LM22c1 As String
      Get
        Return GetFieldString(Me(dt740_058.LM22c1Column), dt740_058.LM22c1Column.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.LM22c1Column), value, dt740_058.LM22c1Column.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM22c2
    '****************************************************************
    Public Property LM22c2 As Decimal
      Get
        ' Decimal columns read through GetFieldDec, so fractional digits are kept, which the
        ' integer Long columns cannot hold.
        Return GetFieldDec(Me(dt740_058.LM22c2Column), dt740_058.LM22c2Column.ColumnName)
      End Get
      Set
        ' SetField(Of Decimal) receives the caller's Decimal as given; no rounding is applied in
        ' this class.
        SetField(Of Decimal)(Me(dt740_058.LM22c2Column), value, dt740_058.LM22c2Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Flagged Decimal read: bolNegative goes unchanged to GetFieldDec, just as the Long overloads
    ''' pass it to GetFieldlong.
    ''' </summary>
    Public ReadOnly Property LM22c2(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_058.LM22c2Column), dt740_058.LM22c2Column.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM22c3
    '****************************************************************
    Public Property LM22c3 As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM22c3Column), dt740_058.LM22c3Column.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM22c3Column), value, dt740_058.LM22c3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM22c3(bolNegative As Boolean) As Long
      Get
        ' Flagged read of LM22c3; LM22c4 and LM22c5 below repeat this exact pattern with their own
        ' columns.
        Return GetFieldlong(Me(dt740_058.LM22c3Column), dt740_058.LM22c3Column.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM22c4
    '****************************************************************
    Public Property LM22c4 As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM22c4Column), dt740_058.LM22c4Column.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM22c4Column), value, dt740_058.LM22c4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM22c4(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM22c4Column), dt740_058.LM22c4Column.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM22c5
    '****************************************************************
    Public Property LM22c5 As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM22c5Column), dt740_058.LM22c5Column.ColumnName)
      End Get
      Set
        SetField(Of Long)(Me(dt740_058.LM22c5Column), value, dt740_058.LM22c5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property LM22c5(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_058.LM22c5Column), dt740_058.LM22c5Column.ColumnName, bolNegative)
      End Get
    End Property

    '****************************************************************
    '* Col.LM22LavAutImp
    '****************************************************************
    Public Property LM22LavAutImp As Short
      Get
        Return GetFieldshort(Me(dt740_058.LM22LavAutImpColumn), dt740_058.LM22LavAutImpColumn.ColumnName)
      End Get
      Set
        ' Only 0, 1 and 2 pass. For example, 3 is not found in "0|1|2", so the message box appears
        ' and LM22LavAutImp keeps its old value.
        If Not ("0|1|2".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM22LavAutImp della tabella 740_058", value.ToString))
          Exit Property
        End If
        ' Reached only for 0, 1 or 2.
        SetField(Of Short)(Me(dt740_058.LM22LavAutImpColumn), value, dt740_058.LM22LavAutImpColumn.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM22Casi
    '****************************************************************
    Public Property LM22Casi As Short
      Get
        Return GetFieldshort(Me(dt740_058.LM22CasiColumn), dt740_058.LM22CasiColumn.ColumnName)
      End Get
      Set
        ' Narrowest list: 0 and 1 are written, and anything else, such as 2 or -1, is refused with
        ' the message box.
        If Not ("0|1".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM22Casi della tabella 740_058", value.ToString))
          Exit Property
        End If
        ' Reached only for 0 or 1; no message box was shown.
        SetField(Of Short)(Me(dt740_058.LM22CasiColumn), value, dt740_058.LM22CasiColumn.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM23c1
    '****************************************************************
    Public Property LM23c1 As String
      Get
        ' String column written without checks, like LM21c1 through LM22c1 above.
        Return GetFieldString(Me(dt740_058.LM23c1Column), dt740_058.LM23c1Column.ColumnName)
      End Get
      Set
        SetField(Of String)(Me(dt740_058.LM23c1Column), value, dt740_058.LM23c1Column.ColumnName)
      End Set
    End Property

    '****************************************************************
    '* Col.LM23c2
    '****************************************************************
    Public Property LM23c2 As Decimal
      Get
        ' Decimal getter for LM23c2 through GetFieldDec, the same pattern as LM22c2.
        Return GetFieldDec(Me(dt740_058.LM23c2Column), dt740_058.LM23c2Column.ColumnName)
      End Get
      Set
        SetField(Of Decimal)(Me(dt740_058.LM23c2Column), value, dt740_058.LM23c2Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Flagged read of LM23c2 and the last accessor in the row class. A new column added after it
    ''' should follow the same two-form layout when it is numeric.
    ''' </summary>
    Public ReadOnly Property LM23c2(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_058.LM23c2Column), dt740_058.LM23c2Column.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
