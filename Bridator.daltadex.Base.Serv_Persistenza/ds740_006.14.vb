' Exposes twenty-two Long-valued columns of the dt740_006 table as typed properties on its row
' class, completing a partial declaration whose table and column members are declared elsewhere.
' Every column gets the same pair: a read/write property that reads the cell through the row
' indexer and passes it, with the column's name, to GetFieldlong, or passes the new value to
' SetField(Of Long); and a read-only overload that adds a bolNegative flag to the same read. No
' state is kept here beyond the DataRow itself, so each get or set goes straight to the underlying
' cell, and calls may come in any order.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
  Inherits DataSetBase

  Partial Public Class _740_006Row
    Inherits DataRowBase

    ''' <summary>
    ''' Reads pass the raw cell object, not a converted value, so any conversion, including what
    ''' happens when the cell holds DBNull, is decided by GetFieldlong in DataRowBase. The column
    ''' name travels with it, taken from the column object itself rather than a literal, so the name
    ''' and the cell always refer to the same column.
    ''' </summary>
    Public Property ReddImprPF() As Long
      Get
        ' Indexing Me with a DataColumn requires that column to belong to this row's table; a
        ' column from another table raises an ArgumentException here, before GetFieldlong runs.
        Return GetFieldlong(Me(dt740_006.ReddImprPFColumn), dt740_006.ReddImprPFColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        ' SetField(Of Long) receives the current cell content as its first argument, then the new
        ' value and the column name. The type argument matches the getter's Long return type, so a
        ' value that is read and written back stays in the same type.
        SetField(Of Long)(Me(dt740_006.ReddImprPFColumn), Value, dt740_006.ReddImprPFColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Visual Basic allows a property to be overloaded by its parameter list, so callers choose the
    ''' form by syntax: row.ReddImprPF reads or assigns through the parameterless version, while
    ''' row.ReddImprPF(True) picks this one. Because this form is ReadOnly, assigning to the indexed
    ''' form does not compile.
    ''' </summary>
    Public ReadOnly Property ReddImprPF(ByVal bolNegative As Boolean) As Long
      Get
        ' Identical to the plain getter except that bolNegative is forwarded as a third argument,
        ' so any difference between the two results comes only from how GetFieldlong treats that
        ' flag.
        Return GetFieldlong(Me(dt740_006.ReddImprPFColumn), dt740_006.ReddImprPFColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The same read/write plus read-only pairing repeats for every column below. A new column is
    ''' added by copying a pair and pointing both getters and the SetField call at that column's own
    ''' member on dt740_006; mixing members between the accessors of one pair would read one cell
    ''' and write another.
    ''' </summary>
    Public Property ConReddMin() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ConReddMinColumn), dt740_006.ConReddMinColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        ' The value is a Long, so it has no fractional part. When implicit conversion is allowed,
        ' a Double or Decimal assigned here is converted to Long before SetField sees it, and any
        ' fraction is already gone at that point.
        SetField(Of Long)(Me(dt740_006.ConReddMinColumn), Value, dt740_006.ConReddMinColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ConReddMin(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ConReddMinColumn), dt740_006.ConReddMinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImprReddMin() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ImprReddMinColumn), dt740_006.ImprReddMinColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ImprReddMinColumn), Value, dt740_006.ImprReddMinColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImprReddMin(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ImprReddMinColumn), dt740_006.ImprReddMinColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The getter and setter each index the column separately and nothing is cached in the row
    ''' class, so a read right after an assignment returns whatever SetField left in the cell.
    ''' </summary>
    Public Property ConPerdNoComp() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ConPerdNoCompColumn), dt740_006.ConPerdNoCompColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ConPerdNoCompColumn), Value, dt740_006.ConPerdNoCompColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ConPerdNoComp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ConPerdNoCompColumn), dt740_006.ConPerdNoCompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Each property names its column twice, once as the indexer argument and once for ColumnName.
    ''' Both must refer to the same column member, or GetFieldlong would receive one column's value
    ''' under another column's name.
    ''' </summary>
    Public Property ImpPerdNoComp() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ImpPerdNoCompColumn), dt740_006.ImpPerdNoCompColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ImpPerdNoCompColumn), Value, dt740_006.ImpPerdNoCompColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpPerdNoComp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ImpPerdNoCompColumn), dt740_006.ImpPerdNoCompColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ReddTrustPN() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ReddTrustPNColumn), dt740_006.ReddTrustPNColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ReddTrustPNColumn), Value, dt740_006.ReddTrustPNColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ReddTrustPN(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ReddTrustPNColumn), dt740_006.ReddTrustPNColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property RitNonUtil() As Long
      Get
        Return GetFieldlong(Me(dt740_006.RitNonUtilColumn), dt740_006.RitNonUtilColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.RitNonUtilColumn), Value, dt740_006.RitNonUtilColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RitNonUtil(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.RitNonUtilColumn), dt740_006.RitNonUtilColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property RendACE() As Long
      Get
        Return GetFieldlong(Me(dt740_006.RendACEColumn), dt740_006.RendACEColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.RendACEColumn), Value, dt740_006.RendACEColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RendACE(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.RendACEColumn), dt740_006.RendACEColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Properties prefixed AV_ follow exactly the same pattern as the others; nothing in this row
    ''' class treats them differently.
    ''' </summary>
    Public Property AV_CreFondC2() As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_CreFondC2Column), dt740_006.AV_CreFondC2Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.AV_CreFondC2Column), Value, dt740_006.AV_CreFondC2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AV_CreFondC2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_CreFondC2Column), dt740_006.AV_CreFondC2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property AV_CreEsteroC2() As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_CreEsteroC2Column), dt740_006.AV_CreEsteroC2Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.AV_CreEsteroC2Column), Value, dt740_006.AV_CreEsteroC2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AV_CreEsteroC2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_CreEsteroC2Column), dt740_006.AV_CreEsteroC2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property AV_CreAltriC2() As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_CreAltriC2Column), dt740_006.AV_CreAltriC2Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.AV_CreAltriC2Column), Value, dt740_006.AV_CreAltriC2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AV_CreAltriC2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_CreAltriC2Column), dt740_006.AV_CreAltriC2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Both overloads read the same cell, so calling row.AV_RitC2 and row.AV_RitC2(False) on an
    ''' unchanged row hits the cell twice; neither call modifies it.
    ''' </summary>
    Public Property AV_RitC2() As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_RitC2Column), dt740_006.AV_RitC2Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.AV_RitC2Column), Value, dt740_006.AV_RitC2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AV_RitC2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_RitC2Column), dt740_006.AV_RitC2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property AV_EccTrasC2() As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_EccTrasC2Column), dt740_006.AV_EccTrasC2Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.AV_EccTrasC2Column), Value, dt740_006.AV_EccTrasC2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AV_EccTrasC2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_EccTrasC2Column), dt740_006.AV_EccTrasC2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property AV_AccTrasC2() As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_AccTrasC2Column), dt740_006.AV_AccTrasC2Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.AV_AccTrasC2Column), Value, dt740_006.AV_AccTrasC2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AV_AccTrasC2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_AccTrasC2Column), dt740_006.AV_AccTrasC2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property AV_EccTrasTrust() As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_EccTrasTrustColumn), dt740_006.AV_EccTrasTrustColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.AV_EccTrasTrustColumn), Value, dt740_006.AV_EccTrasTrustColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AV_EccTrasTrust(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.AV_EccTrasTrustColumn), dt740_006.AV_EccTrasTrustColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Column members such as ErogLib_c1IresColumn are fetched through dt740_006 on every access,
    ''' so if that member is Nothing when a property is used, the access fails with a
    ''' NullReferenceException before the row indexer is reached.
    ''' </summary>
    Public Property ErogLib_c1Ires() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ErogLib_c1IresColumn), dt740_006.ErogLib_c1IresColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ErogLib_c1IresColumn), Value, dt740_006.ErogLib_c1IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ErogLib_c1Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ErogLib_c1IresColumn), dt740_006.ErogLib_c1IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ProvEse_c1Ires() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ProvEse_c1IresColumn), dt740_006.ProvEse_c1IresColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ProvEse_c1IresColumn), Value, dt740_006.ProvEse_c1IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ProvEse_c1Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ProvEse_c1IresColumn), dt740_006.ProvEse_c1IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Every name from here to the end carries the Ires suffix, but the accessors are built exactly
    ''' like those above it; the suffix changes nothing in how the value is read or stored.
    ''' </summary>
    Public Property PerdTrasfLimIres() As Long
      Get
        Return GetFieldlong(Me(dt740_006.PerdTrasfLimIresColumn), dt740_006.PerdTrasfLimIresColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.PerdTrasfLimIresColumn), Value, dt740_006.PerdTrasfLimIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerdTrasfLimIres(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.PerdTrasfLimIresColumn), dt740_006.PerdTrasfLimIresColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property PerdTrasfPienaIres() As Long
      Get
        Return GetFieldlong(Me(dt740_006.PerdTrasfPienaIresColumn), dt740_006.PerdTrasfPienaIresColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.PerdTrasfPienaIresColumn), Value, dt740_006.PerdTrasfPienaIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerdTrasfPienaIres(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.PerdTrasfPienaIresColumn), dt740_006.PerdTrasfPienaIresColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ACE_SPIres() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ACE_SPIresColumn), dt740_006.ACE_SPIresColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ACE_SPIresColumn), Value, dt740_006.ACE_SPIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ACE_SPIres(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ACE_SPIresColumn), dt740_006.ACE_SPIresColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ConiugalePFIres() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ConiugalePFIresColumn), dt740_006.ConiugalePFIresColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ConiugalePFIresColumn), Value, dt740_006.ConiugalePFIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ConiugalePFIres(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_006.ConiugalePFIresColumn), dt740_006.ConiugalePFIresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The final pair ends the list. The row class in this file exposes no aggregate or computed
    ''' property, so any total across these columns has to be built by the caller from the
    ''' individual getters.
    ''' </summary>
    Public Property ReddImpatriatiIres() As Long
      Get
        Return GetFieldlong(Me(dt740_006.ReddImpatriatiIresColumn), dt740_006.ReddImpatriatiIresColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Of Long)(Me(dt740_006.ReddImpatriatiIresColumn), Value, dt740_006.ReddImpatriatiIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ReddImpatriatiIres(ByVal bolNegative As Boolean) As Long
      Get
        ' Like every other read-only overload, this one has no setter counterpart taking
        ' bolNegative, so the flag affects reads only and values are always stored through the
        ' parameterless property.
        Return GetFieldlong(Me(dt740_006.ReddImpatriatiIresColumn), dt740_006.ReddImpatriatiIresColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
