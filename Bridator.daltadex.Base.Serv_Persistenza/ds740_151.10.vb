' Provides typed read and write access to the columns of one row of the 740_151 table. Each getter
' reads the raw cell with Me(column) and passes it, with the column name, to a helper for its
' type: GetFieldlong, GetFieldDec, GetFieldShort or GetFieldString. Each setter passes the cell,
' the new value and the column name to SetField. Most Long and Decimal columns have two accessors
' that read the same cell: a read/write property that always passes False as the bolNegative flag,
' and a read-only overload that lets the caller choose the flag. Two Short setters check the value
' against a fixed list before they write it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_151
  Inherits DataSetBase

  Partial Public Class _740_151Row
    Inherits DataRowBase

    ''' <summary>
    ''' This read-only overload forwards the caller's bolNegative flag to GetFieldlong unchanged.
    ''' What the flag does to the result is decided inside that helper, not here.
    ''' </summary>
    Public ReadOnly Property R3CredCompc1C(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_151.R3CredCompc1CColumn), dt740_151.R3CredCompc1CColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Read/write accessor for the column. The getter always passes False as the flag, so
    ''' R3CredCompc2T returns the same value as R3CredCompc2T(False). The setter calls SetField with
    ''' no checks, so any Long is written as given.
    ''' </summary>
    Public Property R3CredCompc2T As Long
      Get
        Return GetFieldlong(Me(dt740_151.R3CredCompc2TColumn), dt740_151.R3CredCompc2TColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_151.R3CredCompc2TColumn), value, dt740_151.R3CredCompc2TColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' A parameterised property can share its name with the parameterless one because Visual Basic
    ''' resolves the overload by its argument list. Code that needs a value read with the flag set
    ''' to True must call this form.
    ''' </summary>
    Public ReadOnly Property R3CredCompc2T(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_151.R3CredCompc2TColumn), dt740_151.R3CredCompc2TColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property R7CredCompc1C As Long
      Get
        Return GetFieldlong(Me(dt740_151.R7CredCompc1CColumn), dt740_151.R7CredCompc1CColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_151.R7CredCompc1CColumn), value, dt740_151.R7CredCompc1CColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property R7CredCompc1C(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_151.R7CredCompc1CColumn), dt740_151.R7CredCompc1CColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property R7CredCompc2T As Long
      Get
        Return GetFieldlong(Me(dt740_151.R7CredCompc2TColumn), dt740_151.R7CredCompc2TColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_151.R7CredCompc2TColumn), value, dt740_151.R7CredCompc2TColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property R7CredCompc2T(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_151.R7CredCompc2TColumn), dt740_151.R7CredCompc2TColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Short columns have a single accessor with no flag, because GetFieldShort takes only the cell
    ''' and the column name.
    ''' </summary>
    Public Property InsMan As Short
      Get
        Return GetFieldShort(Me(dt740_151.InsManColumn), dt740_151.InsManColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_151.InsManColumn), value, dt740_151.InsManColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' String columns are read through GetFieldString and written without any length or content
    ''' check. Any limit on the text is left to SetField or to the table schema.
    ''' </summary>
    Public Property TitoNonAtti_RM As String
      Get
        Return GetFieldString(Me(dt740_151.TitoNonAtti_RMColumn), dt740_151.TitoNonAtti_RMColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_151.TitoNonAtti_RMColumn), value, dt740_151.TitoNonAtti_RMColumn.ColumnName)
      End Set
    End Property
    Public Property CreF24MinPreUt As Long
      Get
        Return GetFieldlong(Me(dt740_151.CreF24MinPreUtColumn), dt740_151.CreF24MinPreUtColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_151.CreF24MinPreUtColumn), value, dt740_151.CreF24MinPreUtColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CreF24MinPreUt(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_151.CreF24MinPreUtColumn), dt740_151.CreF24MinPreUtColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CreF24EccPreUt As Long
      Get
        Return GetFieldlong(Me(dt740_151.CreF24EccPreUtColumn), dt740_151.CreF24EccPreUtColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_151.CreF24EccPreUtColumn), value, dt740_151.CreF24EccPreUtColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CreF24EccPreUt(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_151.CreF24EccPreUtColumn), dt740_151.CreF24EccPreUtColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CalcPerR2 As Short
      Get
        Return GetFieldShort(Me(dt740_151.CalcPerR2Column), dt740_151.CalcPerR2Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_151.CalcPerR2Column), value, dt740_151.CalcPerR2Column.ColumnName)
      End Set
    End Property
    Public Property CalcTotContrColl As Short
      Get
        Return GetFieldShort(Me(dt740_151.CalcTotContrCollColumn), dt740_151.CalcTotContrCollColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_151.CalcTotContrCollColumn), value, dt740_151.CalcTotContrCollColumn.ColumnName)
      End Set
    End Property
    Public Property CalcTotContrib As Short
      Get
        Return GetFieldShort(Me(dt740_151.CalcTotContribColumn), dt740_151.CalcTotContribColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_151.CalcTotContribColumn), value, dt740_151.CalcTotContribColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The Decimal columns follow the same pairing as the Long ones but go through GetFieldDec. The
    ''' four Importo_TRata and four Importo_CRata columns repeat this layout one column at a time,
    ''' so a new instalment column would need both accessors.
    ''' </summary>
    Public Property Importo_TRataI As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_TRataIColumn), dt740_151.Importo_TRataIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.Importo_TRataIColumn), value, dt740_151.Importo_TRataIColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Reads the same cell as Importo_TRataI. The only difference is the flag that is passed on, so
    ''' the two forms can return different values only if GetFieldDec treats the flag differently.
    ''' </summary>
    Public ReadOnly Property Importo_TRataI(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_TRataIColumn), dt740_151.Importo_TRataIColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Importo_TRataII As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_TRataIIColumn), dt740_151.Importo_TRataIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.Importo_TRataIIColumn), value, dt740_151.Importo_TRataIIColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Importo_TRataII(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_TRataIIColumn), dt740_151.Importo_TRataIIColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Importo_TRataIII As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_TRataIIIColumn), dt740_151.Importo_TRataIIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.Importo_TRataIIIColumn), value, dt740_151.Importo_TRataIIIColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Importo_TRataIII(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_TRataIIIColumn), dt740_151.Importo_TRataIIIColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Importo_TRataIV As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_TRataIVColumn), dt740_151.Importo_TRataIVColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.Importo_TRataIVColumn), value, dt740_151.Importo_TRataIVColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Importo_TRataIV(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_TRataIVColumn), dt740_151.Importo_TRataIVColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The Importo_CRata group repeats the Importo_TRata layout exactly, each column with its own
    ''' getter, setter and flagged overload.
    ''' </summary>
    Public Property Importo_CRataI As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_CRataIColumn), dt740_151.Importo_CRataIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.Importo_CRataIColumn), value, dt740_151.Importo_CRataIColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Importo_CRataI(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_CRataIColumn), dt740_151.Importo_CRataIColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Importo_CRataII As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_CRataIIColumn), dt740_151.Importo_CRataIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.Importo_CRataIIColumn), value, dt740_151.Importo_CRataIIColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Importo_CRataII(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_CRataIIColumn), dt740_151.Importo_CRataIIColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Importo_CRataIII As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_CRataIIIColumn), dt740_151.Importo_CRataIIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.Importo_CRataIIIColumn), value, dt740_151.Importo_CRataIIIColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Importo_CRataIII(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_CRataIIIColumn), dt740_151.Importo_CRataIIIColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Importo_CRataIV As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_CRataIVColumn), dt740_151.Importo_CRataIVColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.Importo_CRataIVColumn), value, dt740_151.Importo_CRataIVColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Importo_CRataIV(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.Importo_CRataIVColumn), dt740_151.Importo_CRataIVColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' R9c1Rip is one of the two columns whose setter limits the value to a fixed set, here 0 or 1.
    ''' The getter has no such check and returns whatever the cell holds.
    ''' </summary>
    Public Property R9c1Rip As Short
      Get
        Return GetFieldShort(Me(dt740_151.R9c1RipColumn), dt740_151.R9c1RipColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' This is a substring test on the text "0|1". It still accepts only 0 and 1, because the
        ' number text of a Short never contains "|". For example, 1 gives "1", which is found,
        ' while 10 gives "10" and -1 gives "-1", and neither appears in the list.
        If "0|1".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9c1Rip della tabella 740_151", Value.ToString))
          ' On a rejected value the setter shows a message box naming the value and the column,
          ' then leaves without writing. The cell keeps its previous value and the caller gets no
          ' exception or return code, so a rejection can only be seen on screen. The message box
          ' also blocks until the user closes it.
          Exit Property
        End If

        ' This line is reached only for an accepted value, so SetField never receives a value
        ' outside the list.
        SetField(Me(dt740_151.R9c1RipColumn), value, dt740_151.R9c1RipColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' UtiCredIII follows the same guarded pattern as R9c1Rip, but its permitted values are 0
    ''' through 3.
    ''' </summary>
    Public Property UtiCredIII As Short
      Get
        Return GetFieldShort(Me(dt740_151.UtiCredIIIColumn), dt740_151.UtiCredIIIColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Checked by substring against "0|1|2|3". Each single digit from 0 to 3 matches. 4 gives
        ' "4" and fails, and 12 gives "12", which does not appear because a separator sits between
        ' the 1 and the 2.
        If "0|1|2|3".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCredIII della tabella 740_151", Value.ToString))
          Exit Property
        End If

        SetField(Me(dt740_151.UtiCredIIIColumn), value, dt740_151.UtiCredIIIColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' CodSedeINPSIII and SedeINPSIII are stored as two separate string columns. Writing one does
    ''' not update the other, so any code that changes one value must set the other itself if they
    ''' need to match.
    ''' </summary>
    Public Property CodSedeINPSIII As String
      Get
        Return GetFieldString(Me(dt740_151.CodSedeINPSIIIColumn), dt740_151.CodSedeINPSIIIColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_151.CodSedeINPSIIIColumn), value, dt740_151.CodSedeINPSIIIColumn.ColumnName)
      End Set
    End Property
    Public Property SedeINPSIII As String
      Get
        Return GetFieldString(Me(dt740_151.SedeINPSIIIColumn), dt740_151.SedeINPSIIIColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_151.SedeINPSIIIColumn), value, dt740_151.SedeINPSIIIColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' CalcImpSogIII is a plain Short with no permitted-value check, unlike UtiCredIII. Any Short
    ''' value reaches SetField.
    ''' </summary>
    Public Property CalcImpSogIII As Short
      Get
        Return GetFieldShort(Me(dt740_151.CalcImpSogIIIColumn), dt740_151.CalcImpSogIIIColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_151.CalcImpSogIIIColumn), value, dt740_151.CalcImpSogIIIColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' ImpSogIII uses the Long pairing: the plain getter passes False as the flag, and the overload
    ''' below passes the caller's flag on to GetFieldlong.
    ''' </summary>
    Public Property ImpSogIII As Long
      Get
        Return GetFieldlong(Me(dt740_151.ImpSogIIIColumn), dt740_151.ImpSogIIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_151.ImpSogIIIColumn), value, dt740_151.ImpSogIIIColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSogIII(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_151.ImpSogIIIColumn), dt740_151.ImpSogIIIColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' TotAccIII is the last Decimal pair. Its setter writes the value unchanged, and no total is
    ''' computed here from any other column.
    ''' </summary>
    Public Property TotAccIII As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotAccIIIColumn), dt740_151.TotAccIIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_151.TotAccIIIColumn), value, dt740_151.TotAccIIIColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Like the other flagged overloads, this one has no setter. Writes always go through the
    ''' parameterless TotAccIII property.
    ''' </summary>
    Public ReadOnly Property TotAccIII(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotAccIIIColumn), dt740_151.TotAccIIIColumn.ColumnName, bolNegative)
      End Get
    End Property
  End Class

End Class
