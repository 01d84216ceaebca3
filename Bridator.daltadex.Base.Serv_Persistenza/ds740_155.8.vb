' Extends the typed data set ds740_155 and its nested row type _740_155Row with Decimal accessors
' for a run of columns in the dt740_155 table. For most columns a read-write property reads
' through the inherited GetFieldDec with the flag fixed to False and writes through SetField. A
' read-only overload with a Boolean parameter forwards that flag to GetFieldDec unchanged. Every
' read and write in this class goes through those two helpers. Indexing a DataRow with a
' DataColumn from another table throws in ADO.NET, so dt740_155 must be the table these rows
' belong to.
Partial Public Class ds740_155
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _740_155Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Read-only overload: it reads the C_Ded25_08 cell and passes bolNegative on as the third
    ''' argument of GetFieldDec, so the caller picks the flag on each read instead of getting the
    ''' fixed False used by the plain getters.
    ''' </summary>
    Public ReadOnly Property C_Ded25_08(ByVal bolNegative As Boolean) As Decimal
      Get
        ' Me(column) is the DataRow indexer keyed by DataColumn. It returns the stored object for
        ' the current row version, which may be DBNull for an unset cell, and that object reaches
        ' GetFieldDec unconverted along with the column name.
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded25_08Column), dt740_155.C_Ded25_08Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The read-write form can coexist with the read-only overload below because the two differ by
    ''' the Boolean parameter. Plain C_Res25_08 resolves here, and C_Res25_08(True) resolves to the
    ''' overload.
    ''' </summary>
    Public Property C_Res25_08 As Decimal
      Get
        ' With the literal False, this getter matches the overload called with bolNegative =
        ' False. For example, row.C_Res25_08 and row.C_Res25_08(False) make the same GetFieldDec
        ' call with identical arguments.
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res25_08Column), dt740_155.C_Res25_08Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        ' Writes go through SetField, which receives the current cell, the new Decimal and the
        ' column name, rather than assigning Me(column) directly. Keeping that route when adding
        ' columns leaves every write in one helper.
        SetField(Me(dt740_155.C_Res25_08Column), value, dt740_155.C_Res25_08Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The flag reaches GetFieldDec untouched. No setter takes the flag, so assignments to
    ''' C_Res25_08 go through the parameterless property.
    ''' </summary>
    Public ReadOnly Property C_Res25_08(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res25_08Column), dt740_155.C_Res25_08Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' C_Cos5_09 and the columns after it repeat the same shape: a getter with False, a setter
    ''' through SetField, and a Boolean overload through GetFieldDec. A new column in this style
    ''' needs both forms and its Column member on dt740_155.
    ''' </summary>
    Public Property C_Cos5_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos5_09Column), dt740_155.C_Cos5_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        ' The name string comes from ColumnName on the same DataColumn used as the index. The name
        ' and the cell therefore refer to the same column even if the column is renamed in the
        ' table definition.
        SetField(Me(dt740_155.C_Cos5_09Column), value, dt740_155.C_Cos5_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Cos5_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos5_09Column), dt740_155.C_Cos5_09Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Members come in blocks keyed by a number and a suffix (5_09, 11_09, 15_09, 25_09), each with
    ''' Cos, Spe, Ded and Res in that order. The order has no effect at runtime, since each property
    ''' names its own column.
    ''' </summary>
    Public Property C_Spe5_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe5_09Column), dt740_155.C_Spe5_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Spe5_09Column), value, dt740_155.C_Spe5_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Spe5_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe5_09Column), dt740_155.C_Spe5_09Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' C_Ded5_09 has both forms, unlike C_Ded25_08 above, which exposes only the flag overload.
    ''' Plain assignment is therefore possible here.
    ''' </summary>
    Public Property C_Ded5_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded5_09Column), dt740_155.C_Ded5_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Ded5_09Column), value, dt740_155.C_Ded5_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Ded5_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded5_09Column), dt740_155.C_Ded5_09Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Each getter re-reads the cell on every access and nothing is cached in the row object. A
    ''' value changed through the table or through another accessor is seen on the next read.
    ''' </summary>
    Public Property C_Res5_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res5_09Column), dt740_155.C_Res5_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Res5_09Column), value, dt740_155.C_Res5_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Res5_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res5_09Column), dt740_155.C_Res5_09Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' C_Cos11_09(False) and C_Cos11_09(True) read the same stored cell. Only the third argument to
    ''' GetFieldDec differs, so the flag never changes what is stored.
    ''' </summary>
    Public Property C_Cos11_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos11_09Column), dt740_155.C_Cos11_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Cos11_09Column), value, dt740_155.C_Cos11_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Cos11_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos11_09Column), dt740_155.C_Cos11_09Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Spe11_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe11_09Column), dt740_155.C_Spe11_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Spe11_09Column), value, dt740_155.C_Spe11_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Spe11_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe11_09Column), dt740_155.C_Spe11_09Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Ded11_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded11_09Column), dt740_155.C_Ded11_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        ' Setting C_Ded11_09 and then reading C_Ded11_09(True) hands the just-written cell to
        ' GetFieldDec with True. The result depends on that helper, not on how the value was
        ' written.
        SetField(Me(dt740_155.C_Ded11_09Column), value, dt740_155.C_Ded11_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Ded11_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded11_09Column), dt740_155.C_Ded11_09Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Res11_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res11_09Column), dt740_155.C_Res11_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Res11_09Column), value, dt740_155.C_Res11_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Res11_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res11_09Column), dt740_155.C_Res11_09Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The 15_09 block mirrors the 5_09 and 11_09 blocks member for member. Only the Column members
    ''' referenced differ.
    ''' </summary>
    Public Property C_Cos15_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos15_09Column), dt740_155.C_Cos15_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Cos15_09Column), value, dt740_155.C_Cos15_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Cos15_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos15_09Column), dt740_155.C_Cos15_09Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Spe15_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe15_09Column), dt740_155.C_Spe15_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Spe15_09Column), value, dt740_155.C_Spe15_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Spe15_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe15_09Column), dt740_155.C_Spe15_09Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Ded15_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded15_09Column), dt740_155.C_Ded15_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Ded15_09Column), value, dt740_155.C_Ded15_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Ded15_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded15_09Column), dt740_155.C_Ded15_09Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Res15_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res15_09Column), dt740_155.C_Res15_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Res15_09Column), value, dt740_155.C_Res15_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Res15_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res15_09Column), dt740_155.C_Res15_09Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The 25 number appears with both _08 and _09 suffixes, and C_Res25_08 and C_Res25_09 use
    ''' distinct Column members. Each block names its column three times, so copying a block and
    ''' renaming only the property would still read and write the old column.
    ''' </summary>
    Public Property C_Cos25_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos25_09Column), dt740_155.C_Cos25_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Cos25_09Column), value, dt740_155.C_Cos25_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Cos25_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos25_09Column), dt740_155.C_Cos25_09Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Spe25_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe25_09Column), dt740_155.C_Spe25_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Spe25_09Column), value, dt740_155.C_Spe25_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Spe25_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe25_09Column), dt740_155.C_Spe25_09Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Ded25_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded25_09Column), dt740_155.C_Ded25_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Ded25_09Column), value, dt740_155.C_Ded25_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Ded25_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded25_09Column), dt740_155.C_Ded25_09Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Reading C_Res25_09 without an argument always uses False. Code that needs the other flag
    ''' value must call the overload below explicitly.
    ''' </summary>
    Public Property C_Res25_09 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res25_09Column), dt740_155.C_Res25_09Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Res25_09Column), value, dt740_155.C_Res25_09Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Res25_09(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res25_09Column), dt740_155.C_Res25_09Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The _10 suffix starts here with the same per-number order, beginning again at 5.
    ''' </summary>
    Public Property C_Cos5_10 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos5_10Column), dt740_155.C_Cos5_10Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Cos5_10Column), value, dt740_155.C_Cos5_10Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Cos5_10(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos5_10Column), dt740_155.C_Cos5_10Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Spe5_10 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe5_10Column), dt740_155.C_Spe5_10Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Spe5_10Column), value, dt740_155.C_Spe5_10Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Spe5_10(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Spe5_10Column), dt740_155.C_Spe5_10Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property C_Ded5_10 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded5_10Column), dt740_155.C_Ded5_10Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Ded5_10Column), value, dt740_155.C_Ded5_10Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Ded5_10(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Ded5_10Column), dt740_155.C_Ded5_10Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The setter passes value through as given, with no rounding or range check in this class. Any
    ''' limits on the stored Decimal come from SetField or from the column definition.
    ''' </summary>
    Public Property C_Res5_10 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res5_10Column), dt740_155.C_Res5_10Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_155.C_Res5_10Column), value, dt740_155.C_Res5_10Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property C_Res5_10(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Res5_10Column), dt740_155.C_Res5_10Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' C_Cos11_10 offers only the read-write form. Reads always go through GetFieldDec with False
    ''' unless a Boolean overload in the same shape is added.
    ''' </summary>
    Public Property C_Cos11_10 As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_155.C_Cos11_10Column), dt740_155.C_Cos11_10Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        ' As with the other setters, the current cell is read through the indexer before SetField
        ' runs. A DBNull cell is handed over unconverted, just as in the getters.
        SetField(Me(dt740_155.C_Cos11_10Column), value, dt740_155.C_Cos11_10Column.ColumnName)
      End Set
    End Property

  End Class

End Class
