' Exposes the columns of one data row as typed properties, reading each cell through the base row
' helpers and writing it back with SetField under the column's name. Each accessor looks up its
' column object on dt740_236 and passes two things to the helper: the cell value taken through the
' row's indexer, and that column's name. Decimal and Long columns come in two forms. One is a
' read-write property that always passes False as the third argument. The other is a read-only
' overload of the same name that forwards the caller's bolNegative. Short and String columns have
' only the read-write form, and their getters take no flag. Members form two parallel sets
' prefixed N1_ and N2_, and a suffix present in both uses the same helper and type in each set.
Partial Public Class ds740_236
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "_740_236Row"
  Partial Public Class _740_236Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Reads pass False as the third argument to GetFieldDec. A caller that wants the other value
    ''' of that flag must use the overload below. Writes hand the Decimal to SetField along with the
    ''' column name.
    ''' </summary>
    Public Property N1_RendCat As Decimal
      Get
        ' Me(column) is the DataRow indexer, so an empty cell arrives here as DBNull.Value. This
        ' class passes that raw value to the helper without checking it.
        Return GetFieldDec(Me(dt740_236.N1_RendCatColumn), dt740_236.N1_RendCatColumn.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_236.N1_RendCatColumn), value, dt740_236.N1_RendCatColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This read-only overload shares the name and is told apart by its Boolean parameter. Writing
    ''' N1_RendCat = x binds to the settable form above, while assigning to N1_RendCat(True) does
    ''' not compile.
    ''' </summary>
    Public ReadOnly Property N1_RendCat(bolNegative As Boolean) As Decimal
      Get
        ' It reads the same column and name as the plain getter. The only change is that
        ' bolNegative is forwarded in place of the fixed False, so both forms read one stored
        ' cell.
        Return GetFieldDec(Me(dt740_236.N1_RendCatColumn), dt740_236.N1_RendCatColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long columns follow the Decimal pattern but read through GetFieldlong. The setter passes the
    ''' Long to SetField as given, with no conversion or range check in this class.
    ''' </summary>
    Public Property N1_RendRiv As Long
      Get
        Return GetFieldlong(Me(dt740_236.N1_RendRivColumn), dt740_236.N1_RendRivColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt740_236.N1_RendRivColumn), value, dt740_236.N1_RendRivColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This is the Long counterpart of the bolNegative overload, and it is read-only as well.
    ''' Changing the column behind N1_RendRiv means updating both this getter and the one above, or
    ''' the two forms will read different cells.
    ''' </summary>
    Public ReadOnly Property N1_RendRiv(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_236.N1_RendRivColumn), dt740_236.N1_RendRivColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Short columns are read through GetFieldShort, which takes only the cell and the column name.
    ''' For that reason no bolNegative overload exists for them.
    ''' </summary>
    Public Property N1_Utilizzo As Short
      Get
        Return GetFieldShort(Me(dt740_236.N1_UtilizzoColumn), dt740_236.N1_UtilizzoColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N1_UtilizzoColumn), value, dt740_236.N1_UtilizzoColumn.ColumnName)
      End Set
    End Property

    Public Property N1_Giorni As Short
      Get
        Return GetFieldShort(Me(dt740_236.N1_GiorniColumn), dt740_236.N1_GiorniColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N1_GiorniColumn), value, dt740_236.N1_GiorniColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This Decimal column again has a settable form that fixes False and a read-only form below
    ''' that takes the flag.
    ''' </summary>
    Public Property N1_QuotaPos As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N1_QuotaPosColumn), dt740_236.N1_QuotaPosColumn.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_236.N1_QuotaPosColumn), value, dt740_236.N1_QuotaPosColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N1_QuotaPos(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N1_QuotaPosColumn), dt740_236.N1_QuotaPosColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_CalcRid As Short
      Get
        Return GetFieldShort(Me(dt740_236.N1_CalcRidColumn), dt740_236.N1_CalcRidColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N1_CalcRidColumn), value, dt740_236.N1_CalcRidColumn.ColumnName)
      End Set
    End Property

    Public Property N1_Canone As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N1_CanoneColumn), dt740_236.N1_CanoneColumn.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_236.N1_CanoneColumn), value, dt740_236.N1_CanoneColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N1_Canone(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N1_CanoneColumn), dt740_236.N1_CanoneColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Like N1_RendRiv, this column is held as Long rather than Decimal, so values written here
    ''' carry no fractional part.
    ''' </summary>
    Public Property N1_RedEff As Long
      Get
        Return GetFieldlong(Me(dt740_236.N1_RedEffColumn), dt740_236.N1_RedEffColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt740_236.N1_RedEffColumn), value, dt740_236.N1_RedEffColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N1_RedEff(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_236.N1_RedEffColumn), dt740_236.N1_RedEffColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_CasiPar As Short
      Get
        Return GetFieldShort(Me(dt740_236.N1_CasiParColumn), dt740_236.N1_CasiParColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N1_CasiParColumn), value, dt740_236.N1_CasiParColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' String columns read through GetFieldString and, like Short ones, have no overload. The
    ''' setter passes the string reference to SetField without first testing it for Nothing.
    ''' </summary>
    Public Property N1_CedoSecca As String
      Get
        Return GetFieldString(Me(dt740_236.N1_CedoSeccaColumn), dt740_236.N1_CedoSeccaColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt740_236.N1_CedoSeccaColumn), value, dt740_236.N1_CedoSeccaColumn.ColumnName)
      End Set
    End Property

    Public Property N1_EseImu As Short
      Get
        Return GetFieldShort(Me(dt740_236.N1_EseImuColumn), dt740_236.N1_EseImuColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N1_EseImuColumn), value, dt740_236.N1_EseImuColumn.ColumnName)
      End Set
    End Property

    Public Property N1_AltriDati As Short
      Get
        Return GetFieldShort(Me(dt740_236.N1_AltriDatiColumn), dt740_236.N1_AltriDatiColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N1_AltriDatiColumn), value, dt740_236.N1_AltriDatiColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' N1_SpeseMan and N1_SpeMan, just below, are bound to two separate columns, N1_SpeseManColumn
    ''' and N1_SpeManColumn. Both are Long with a flag overload. Because the names differ by only a
    ''' few letters, check which one a caller uses before changing either.
    ''' </summary>
    Public Property N1_SpeseMan As Long
      Get
        Return GetFieldlong(Me(dt740_236.N1_SpeseManColumn), dt740_236.N1_SpeseManColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt740_236.N1_SpeseManColumn), value, dt740_236.N1_SpeseManColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N1_SpeseMan(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_236.N1_SpeseManColumn), dt740_236.N1_SpeseManColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This is the second of the two similarly named Long columns, with its own getter, setter and
    ''' overload, all pointing at N1_SpeManColumn.
    ''' </summary>
    Public Property N1_SpeMan As Long
      Get
        Return GetFieldlong(Me(dt740_236.N1_SpeManColumn), dt740_236.N1_SpeManColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt740_236.N1_SpeManColumn), value, dt740_236.N1_SpeManColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N1_SpeMan(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_236.N1_SpeManColumn), dt740_236.N1_SpeManColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Stored as String, so whatever this field holds is kept as text and not interpreted by this
    ''' class.
    ''' </summary>
    Public Property N1_QuoReMagQuoCan As String
      Get
        Return GetFieldString(Me(dt740_236.N1_QuoReMagQuoCanColumn), dt740_236.N1_QuoReMagQuoCanColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt740_236.N1_QuoReMagQuoCanColumn), value, dt740_236.N1_QuoReMagQuoCanColumn.ColumnName)
      End Set
    End Property

    Public Property N1_OpzCedoSecca As String
      Get
        Return GetFieldString(Me(dt740_236.N1_OpzCedoSeccaColumn), dt740_236.N1_OpzCedoSeccaColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt740_236.N1_OpzCedoSeccaColumn), value, dt740_236.N1_OpzCedoSeccaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This Decimal column also has the pair of forms: the settable one fixes False, and the
    ''' read-only one passes the caller's flag.
    ''' </summary>
    Public Property N1_CanoneStab As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N1_CanoneStabColumn), dt740_236.N1_CanoneStabColumn.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_236.N1_CanoneStabColumn), value, dt740_236.N1_CanoneStabColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N1_CanoneStab(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N1_CanoneStabColumn), dt740_236.N1_CanoneStabColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Start of the N2_ set. Where an N1_ property with the same suffix exists, the N2_ one matches
    ''' its type and helper and differs only in the column it takes from dt740_236.
    ''' </summary>
    Public Property N2_FabbPrec As String
      Get
        Return GetFieldString(Me(dt740_236.N2_FabbPrecColumn), dt740_236.N2_FabbPrecColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt740_236.N2_FabbPrecColumn), value, dt740_236.N2_FabbPrecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The N2_RendCat pair mirrors N1_RendCat. Copying an N1_ accessor to make an N2_ one requires
    ''' renaming both the column and its ColumnName argument, or the value lands under the wrong
    ''' name.
    ''' </summary>
    Public Property N2_RendCat As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N2_RendCatColumn), dt740_236.N2_RendCatColumn.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_236.N2_RendCatColumn), value, dt740_236.N2_RendCatColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N2_RendCat(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N2_RendCatColumn), dt740_236.N2_RendCatColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N2_RendRiv As Long
      Get
        Return GetFieldlong(Me(dt740_236.N2_RendRivColumn), dt740_236.N2_RendRivColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt740_236.N2_RendRivColumn), value, dt740_236.N2_RendRivColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N2_RendRiv(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_236.N2_RendRivColumn), dt740_236.N2_RendRivColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N2_Utilizzo As Short
      Get
        Return GetFieldShort(Me(dt740_236.N2_UtilizzoColumn), dt740_236.N2_UtilizzoColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N2_UtilizzoColumn), value, dt740_236.N2_UtilizzoColumn.ColumnName)
      End Set
    End Property

    Public Property N2_Giorni As Short
      Get
        Return GetFieldShort(Me(dt740_236.N2_GiorniColumn), dt740_236.N2_GiorniColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N2_GiorniColumn), value, dt740_236.N2_GiorniColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This mirrors N1_QuotaPos: a Decimal read with False here and with the caller's flag in the
    ''' overload below.
    ''' </summary>
    Public Property N2_QuotaPos As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N2_QuotaPosColumn), dt740_236.N2_QuotaPosColumn.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_236.N2_QuotaPosColumn), value, dt740_236.N2_QuotaPosColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N2_QuotaPos(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N2_QuotaPosColumn), dt740_236.N2_QuotaPosColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N2_CalcRid As Short
      Get
        Return GetFieldShort(Me(dt740_236.N2_CalcRidColumn), dt740_236.N2_CalcRidColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N2_CalcRidColumn), value, dt740_236.N2_CalcRidColumn.ColumnName)
      End Set
    End Property

    Public Property N2_Canone As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N2_CanoneColumn), dt740_236.N2_CanoneColumn.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_236.N2_CanoneColumn), value, dt740_236.N2_CanoneColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N2_Canone(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_236.N2_CanoneColumn), dt740_236.N2_CanoneColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This is a Long column like N1_RedEff. Its overload below forwards bolNegative to
    ''' GetFieldlong.
    ''' </summary>
    Public Property N2_RedEff As Long
      Get
        Return GetFieldlong(Me(dt740_236.N2_RedEffColumn), dt740_236.N2_RedEffColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt740_236.N2_RedEffColumn), value, dt740_236.N2_RedEffColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property N2_RedEff(bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_236.N2_RedEffColumn), dt740_236.N2_RedEffColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N2_CasiPar As Short
      Get
        Return GetFieldShort(Me(dt740_236.N2_CasiParColumn), dt740_236.N2_CasiParColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt740_236.N2_CasiParColumn), value, dt740_236.N2_CasiParColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This is the last property of the N2_ set in this class part. Like N1_CedoSecca, it is a
    ''' String column with only the read-write form.
    ''' </summary>
    Public Property N2_CedoSecca As String
      Get
        Return GetFieldString(Me(dt740_236.N2_CedoSeccaColumn), dt740_236.N2_CedoSeccaColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt740_236.N2_CedoSeccaColumn), value, dt740_236.N2_CedoSeccaColumn.ColumnName)
      End Set
    End Property

  End Class
#End Region


End Class
