' Gives each row of the ds740_119 data set typed, named access to the columns of the dt740_119
' table, so callers read and write fields as String, Short, Long or Decimal instead of indexing
' cells by hand. Every getter looks up the row's cell through item with the column object and
' passes that value, with the column's name, to GetFieldString, GetFieldShort, GetFieldLong or
' GetFieldDec in the base row class, which produces the typed result. Every setter passes the same
' cell, the new value and the name to SetField. Each Long and Decimal column except S36Utilizzato
' also has a read-only overload that takes a bolNegative flag, and its parameterless getter always
' passes False. Option Strict Off applies to the whole file and permits implicit narrowing
' conversions and late binding.
Option Strict Off

Partial Public Class ds740_119
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _740_119Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Proprietà del tipo tabella "
#End Region

#Region " Proprietà del tipo dati "
    ''' <summary>
    ''' Text column. The getter adds no handling of its own, so what comes back for an empty or
    ''' DBNull cell is decided entirely by GetFieldString in the base class.
    ''' </summary>
    Public Property S401CodAtt As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S401CodAttColumn), dt740_119.S401CodAttColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401CodAttColumn), value, dt740_119.S401CodAttColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Short columns get only this read/write form. GetFieldShort receives just the cell and the
    ''' column name, with no sign flag.
    ''' </summary>
    Public Property S401Settore As Short
      Get
        Return MyBase.GetFieldShort(item(dt740_119.S401SettoreColumn), dt740_119.S401SettoreColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401SettoreColumn), value, dt740_119.S401SettoreColumn.ColumnName)
      End Set
    End Property
    Public Property S401TipoSIEG As Short
      Get
        Return MyBase.GetFieldShort(item(dt740_119.S401TipoSIEGColumn), dt740_119.S401TipoSIEGColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401TipoSIEGColumn), value, dt740_119.S401TipoSIEGColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The parameterless getter always passes False as the third argument. Reading S401Importo
    ''' therefore gives the same result as S401Importo(False).
    ''' </summary>
    Public Property S401Importo As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S401ImportoColumn), dt740_119.S401ImportoColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401ImportoColumn), value, dt740_119.S401ImportoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' VB distinguishes this overload from the one above by its parameter list, so callers write
    ''' row.S401Importo(True) to pass the flag through to GetFieldLong. It is read-only, so every
    ''' assignment goes through the parameterless setter, and SetField receives no flag.
    ''' </summary>
    Public ReadOnly Property S401Importo(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S401ImportoColumn), dt740_119.S401ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The start value is kept as a String, not a Date, so callers must do any date parsing or
    ''' formatting.
    ''' </summary>
    Public Property S401DataIni As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S401DataIniColumn), dt740_119.S401DataIniColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401DataIniColumn), value, dt740_119.S401DataIniColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Like S401DataIni, this is a plain string column with no date conversion in either direction.
    ''' </summary>
    Public Property S401DataFin As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S401DataFinColumn), dt740_119.S401DataFinColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401DataFinColumn), value, dt740_119.S401DataFinColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The getter and the setter both take the name from the column object's ColumnName rather than
    ''' a literal. If the column is renamed in the table definition, these properties stay in step
    ''' with it.
    ''' </summary>
    Public Property S401CodRegProg As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S401CodRegProgColumn), dt740_119.S401CodRegProgColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401CodRegProgColumn), value, dt740_119.S401CodRegProgColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Another string field with the same delegation, so empty or null behaviour matches the other
    ''' string columns.
    ''' </summary>
    Public Property S401CodCom As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S401CodComColumn), dt740_119.S401CodComColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401CodComColumn), value, dt740_119.S401CodComColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' A Short column like S401Settore and S401TipoSIEG, read through GetFieldShort with no
    ''' sign-flag overload.
    ''' </summary>
    Public Property S401TipologiaCosti As Short
      Get
        Return MyBase.GetFieldShort(item(dt740_119.S401TipologiaCostiColumn), dt740_119.S401TipologiaCostiColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401TipologiaCostiColumn), value, dt740_119.S401TipologiaCostiColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same Long pattern as S401Importo: the getter passes False, and the overload below forwards
    ''' the caller's flag.
    ''' </summary>
    Public Property S401CostiAgev As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S401CostiAgevColumn), dt740_119.S401CostiAgevColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401CostiAgevColumn), value, dt740_119.S401CostiAgevColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S401CostiAgev(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S401CostiAgevColumn), dt740_119.S401CostiAgevColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' This is the only Decimal column in this block. GetFieldDec receives the same trailing flag
    ''' that the Long getters use, and this form fixes it to False.
    ''' </summary>
    Public Property S401IntAiuto As Decimal
      Get
        Return MyBase.GetFieldDec(item(dt740_119.S401IntAiutoColumn), dt740_119.S401IntAiutoColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401IntAiutoColumn), value, dt740_119.S401IntAiutoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Decimal counterpart of the Long flag overloads: it forwards bolNegative unchanged to
    ''' GetFieldDec.
    ''' </summary>
    Public ReadOnly Property S401IntAiuto(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(item(dt740_119.S401IntAiutoColumn), dt740_119.S401IntAiutoColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Long column with a flag overload, following the S401Importo pattern.
    ''' </summary>
    Public Property S401ImpAiutoSpet As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S401ImpAiutoSpetColumn), dt740_119.S401ImpAiutoSpetColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S401ImpAiutoSpetColumn), value, dt740_119.S401ImpAiutoSpetColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S401ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S401ImpAiutoSpetColumn), dt740_119.S401ImpAiutoSpetColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' S402ParIva1 to S402ParIva6 are six parallel string properties, each bound to its own column.
    ''' Adding another one needs both a matching column in dt740_119 and a property written like
    ''' these.
    ''' </summary>
    Public Property S402ParIva1 As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S402ParIva1Column), dt740_119.S402ParIva1Column.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S402ParIva1Column), value, dt740_119.S402ParIva1Column.ColumnName)
      End Set
    End Property
    Public Property S402ParIva2 As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S402ParIva2Column), dt740_119.S402ParIva2Column.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S402ParIva2Column), value, dt740_119.S402ParIva2Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The item lookup and the column name both come from the same column object, so a property can
    ''' only read and write its own column.
    ''' </summary>
    Public Property S402ParIva3 As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S402ParIva3Column), dt740_119.S402ParIva3Column.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S402ParIva3Column), value, dt740_119.S402ParIva3Column.ColumnName)
      End Set
    End Property
    Public Property S402ParIva4 As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S402ParIva4Column), dt740_119.S402ParIva4Column.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S402ParIva4Column), value, dt740_119.S402ParIva4Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same string delegation as the other S402 properties. Only the column object differs.
    ''' </summary>
    Public Property S402ParIva5 As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S402ParIva5Column), dt740_119.S402ParIva5Column.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S402ParIva5Column), value, dt740_119.S402ParIva5Column.ColumnName)
      End Set
    End Property
    Public Property S402ParIva6 As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S402ParIva6Column), dt740_119.S402ParIva6Column.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S402ParIva6Column), value, dt740_119.S402ParIva6Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Single string column, read through GetFieldString and written through SetField like the S401
    ''' text fields.
    ''' </summary>
    Public Property S430AccSoggIsa As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S430AccSoggIsaColumn), dt740_119.S430AccSoggIsaColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S430AccSoggIsaColumn), value, dt740_119.S430AccSoggIsaColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Plain string column. It has no sign-flag overload because only the Long and Decimal getters
    ''' take one.
    ''' </summary>
    Public Property S490 As String
      Get
        Return MyBase.GetFieldString(item(dt740_119.S490Column), dt740_119.S490Column.ColumnName)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S490Column), value, dt740_119.S490Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' S6c8 and S7c8 are Long columns that each pair a read/write property with a read-only flag
    ''' overload.
    ''' </summary>
    Public Property S6c8 As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S6c8Column), dt740_119.S6c8Column.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S6c8Column), value, dt740_119.S6c8Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Forwards the caller's flag to GetFieldLong. The parameterless form above is equivalent to
    ''' passing False.
    ''' </summary>
    Public ReadOnly Property S6c8(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S6c8Column), dt740_119.S6c8Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property S7c8 As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S7c8Column), dt740_119.S7c8Column.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S7c8Column), value, dt740_119.S7c8Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S7c8(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S7c8Column), dt740_119.S7c8Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' S8Ecc3 and S9Ecc3 follow the same Long pair pattern as S6c8 and S7c8.
    ''' </summary>
    Public Property S8Ecc3 As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S8Ecc3Column), dt740_119.S8Ecc3Column.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S8Ecc3Column), value, dt740_119.S8Ecc3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S8Ecc3(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S8Ecc3Column), dt740_119.S8Ecc3Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Assignments here go to SetField unchanged. The flag only affects reads through the overload
    ''' below.
    ''' </summary>
    Public Property S9Ecc3 As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S9Ecc3Column), dt740_119.S9Ecc3Column.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S9Ecc3Column), value, dt740_119.S9Ecc3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S9Ecc3(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S9Ecc3Column), dt740_119.S9Ecc3Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The S36 group consists of five Long columns. All but the last pair a read/write property
    ''' with a read-only flag overload.
    ''' </summary>
    Public Property S36Riconosciuto As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36RiconosciutoColumn), dt740_119.S36RiconosciutoColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S36RiconosciutoColumn), value, dt740_119.S36RiconosciutoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S36Riconosciuto(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36RiconosciutoColumn), dt740_119.S36RiconosciutoColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Follows the same delegation as S36Riconosciuto, bound to its own column.
    ''' </summary>
    Public Property S36ResiduoPrec As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36ResiduoPrecColumn), dt740_119.S36ResiduoPrecColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S36ResiduoPrecColumn), value, dt740_119.S36ResiduoPrecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S36ResiduoPrec(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36ResiduoPrecColumn), dt740_119.S36ResiduoPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Long column paired with a flag overload, like the others in the S36 group.
    ''' </summary>
    Public Property S36Ricevuto As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36RicevutoColumn), dt740_119.S36RicevutoColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S36RicevutoColumn), value, dt740_119.S36RicevutoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S36Ricevuto(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36RicevutoColumn), dt740_119.S36RicevutoColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The setter takes any Long and passes it straight to SetField. This property applies no range
    ''' check.
    ''' </summary>
    Public Property S36TotCredAttr As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36TotCredAttrColumn), dt740_119.S36TotCredAttrColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S36TotCredAttrColumn), value, dt740_119.S36TotCredAttrColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S36TotCredAttr(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36TotCredAttrColumn), dt740_119.S36TotCredAttrColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Unlike the other Long columns, S36Utilizzato has no read-only bolNegative overload, so
    ''' callers can only use this form, and it always passes False to GetFieldLong.
    ''' </summary>
    Public Property S36Utilizzato As Long
      Get
        Return MyBase.GetFieldLong(item(dt740_119.S36UtilizzatoColumn), dt740_119.S36UtilizzatoColumn.ColumnName, False)
      End Get
      Set
        MyBase.SetField(item(dt740_119.S36UtilizzatoColumn), value, dt740_119.S36UtilizzatoColumn.ColumnName)
      End Set
    End Property
#End Region

  End Class

End Class
