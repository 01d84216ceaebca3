' Exposes the columns of one 740_235 table row as typed properties, so callers read and write
' named, typed fields instead of raw DataRow cells. Each getter fetches the raw cell through the
' row's column indexer and passes it, with the column name, to one of the DataRowBase readers
' GetFieldString, GetFieldLong, GetFieldDec or GetFieldShort. Each setter passes the cell, the new
' value and the column name to the generic SetField of the base class. Every Long and Decimal
' column has a pair of properties: a read-write one whose getter passes False, and a read-only
' overload that takes bolNegative and passes the caller's flag instead. Column objects are looked
' up on the dt740_235 member on every access, so each property depends on that member pointing at
' this row's table.
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_235
    Inherits DataSetBase
#Region " Strongly Typed Declarations "

#Region " DataRow "

    Partial Public Class _740_235Row
        Inherits DataRowBase

#Region "--- Proprieta ---"

        ''' <summary>
        ''' String column with no bolNegative overload, because GetFieldString takes no such flag;
        ''' the N6 block repeats this column as N6_ColtDir.
        ''' </summary>
        Public Property N5_ColtDir() As String
            Get
                ' Inside a VB property getter, assigning to the property's own name sets the
                ' return value. Both the cell (Me(column)) and the column name are passed, so the
                ' base reader has the value and a name to refer to it by.
                N5_ColtDir = MyBase.GetFieldString(Me(Me.dt740_235.N5_ColtDirColumn), Me.dt740_235.N5_ColtDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value goes through SetField(Of String) rather than a direct Me(column) =
                ' Value, so writes to this field pass through the base class.
                MyBase.SetField(Of String)(Me(Me.dt740_235.N5_ColtDirColumn), Value, Me.dt740_235.N5_ColtDirColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-write Long property that shares its column with the overload below; the plain form
        ''' is the same read as calling the overload with False.
        ''' </summary>
        Public Property N5_TotReddDomImp() As Long
            Get
                ' The literal False is the third argument, the slot the overload fills from
                ' bolNegative, so this getter never forwards True.
                N5_TotReddDomImp = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotReddDomImpColumn), Me.dt740_235.N5_TotReddDomImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no flag: whatever the getter's third argument does applies only
                ' when reading.
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N5_TotReddDomImpColumn), Value, Me.dt740_235.N5_TotReddDomImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this ReadOnly property to share its name with the read-write one because it
        ''' differs by its parameter. Callers choose it as N5_TotReddDomImp(True) or
        ''' N5_TotReddDomImp(False), and the second gives the same result as the plain property.
        ''' </summary>
        Public ReadOnly Property N5_TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                ' The same cell and column name as the plain getter; only the caller's bolNegative
                ' flag differs.
                N5_TotReddDomImp = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotReddDomImpColumn), Me.dt740_235.N5_TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long read-write plus bolNegative pattern, on its own column; N6_TotRImpDom is the
        ''' matching property in the N6 block.
        ''' </summary>
        Public Property N5_TotRImpDom() As Long
            Get
                N5_TotRImpDom = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotRImpDomColumn), Me.dt740_235.N5_TotRImpDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N5_TotRImpDomColumn), Value, Me.dt740_235.N5_TotRImpDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                N5_TotRImpDom = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotRImpDomColumn), Me.dt740_235.N5_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column name is spelled EseIMU in upper case, unlike the String column N6_TotREseImu.
        ''' They are separate columns of different types, so choose by exact name.
        ''' </summary>
        Public Property N5_TotRImpEseIMU() As Long
            Get
                N5_TotRImpEseIMU = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotRImpEseIMUColumn), Me.dt740_235.N5_TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N5_TotRImpEseIMUColumn), Value, Me.dt740_235.N5_TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                N5_TotRImpEseIMU = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotRImpEseIMUColumn), Me.dt740_235.N5_TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair whose N6 counterpart is N6_TotRImpAgr; the two read and write independent
        ''' columns.
        ''' </summary>
        Public Property N5_TotRImpAgr() As Long
            Get
                N5_TotRImpAgr = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotRImpAgrColumn), Me.dt740_235.N5_TotRImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N5_TotRImpAgrColumn), Value, Me.dt740_235.N5_TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                N5_TotRImpAgr = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotRImpAgrColumn), Me.dt740_235.N5_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Belongs to the N5 group only: this file declares no N6 property for it.
        ''' </summary>
        Public Property N5_TotFondNoImp() As Long
            Get
                N5_TotFondNoImp = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotFondNoImpColumn), Me.dt740_235.N5_TotFondNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N5_TotFondNoImpColumn), Value, Me.dt740_235.N5_TotFondNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                N5_TotFondNoImp = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotFondNoImpColumn), Me.dt740_235.N5_TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another N5-only Long column, also with the read-write plus bolNegative pair.
        ''' </summary>
        Public Property N5_DomNoImp() As Long
            Get
                N5_DomNoImp = MyBase.GetFieldLong(Me(Me.dt740_235.N5_DomNoImpColumn), Me.dt740_235.N5_DomNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N5_DomNoImpColumn), Value, Me.dt740_235.N5_DomNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                N5_DomNoImp = MyBase.GetFieldLong(Me(Me.dt740_235.N5_DomNoImpColumn), Me.dt740_235.N5_DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last N5 property and another N5-only Long column; the N6 group starts below.
        ''' </summary>
        Public Property N5_TotRNoImpAgr() As Long
            Get
                N5_TotRNoImpAgr = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotRNoImpAgrColumn), Me.dt740_235.N5_TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N5_TotRNoImpAgrColumn), Value, Me.dt740_235.N5_TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                N5_TotRNoImpAgr = MyBase.GetFieldLong(Me(Me.dt740_235.N5_TotRNoImpAgrColumn), Me.dt740_235.N5_TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First N6 property; like the other String columns, it has a plain read-write form only.
        ''' </summary>
        Public Property N6_TerrPrec() As String
            Get
                N6_TerrPrec = MyBase.GetFieldString(Me(Me.dt740_235.N6_TerrPrecColumn), Me.dt740_235.N6_TerrPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_235.N6_TerrPrecColumn), Value, Me.dt740_235.N6_TerrPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal column, read through GetFieldDec rather than GetFieldLong, so fractional parts
        ''' are kept in the property type instead of being held as whole numbers.
        ''' </summary>
        Public Property N6_RedDom() As Decimal
            Get
                ' The plain getter passes False, matching the Long properties, so decimals and
                ' longs treat the flag the same way at this level.
                N6_RedDom = MyBase.GetFieldDec(Me(Me.dt740_235.N6_RedDomColumn), Me.dt740_235.N6_RedDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N6_RedDomColumn), Value, Me.dt740_235.N6_RedDomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only decimal overload. For example, N6_RedDom(False) and N6_RedDom give the same
        ''' call to GetFieldDec, and only N6_RedDom(True) changes the argument.
        ''' </summary>
        Public ReadOnly Property N6_RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                N6_RedDom = MyBase.GetFieldDec(Me(Me.dt740_235.N6_RedDomColumn), Me.dt740_235.N6_RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair for the N6 group; note that N6_TotRDom and N6_TotReddDomImp below are
        ''' different columns.
        ''' </summary>
        Public Property N6_TotRDom() As Long
            Get
                N6_TotRDom = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRDomColumn), Me.dt740_235.N6_TotRDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_TotRDomColumn), Value, Me.dt740_235.N6_TotRDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_TotRDom(ByVal bolNegative As Boolean) As Long
            Get
                N6_TotRDom = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRDomColumn), Me.dt740_235.N6_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read by GetFieldShort, which takes only the cell and the name. There is
        ''' therefore no bolNegative overload, and a value outside the Short range cannot be
        ''' assigned to this property.
        ''' </summary>
        Public Property N6_Titolo() As Short
            Get
                ' Two-argument reader: unlike the Long and Decimal getters, no flag is passed.
                N6_Titolo = MyBase.GetFieldShort(Me(Me.dt740_235.N6_TitoloColumn), Me.dt740_235.N6_TitoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(Me.dt740_235.N6_TitoloColumn), Value, Me.dt740_235.N6_TitoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal pair on its own column, built like N6_RedDom.
        ''' </summary>
        Public Property N6_RedAgr() As Decimal
            Get
                N6_RedAgr = MyBase.GetFieldDec(Me(Me.dt740_235.N6_RedAgrColumn), Me.dt740_235.N6_RedAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N6_RedAgrColumn), Value, Me.dt740_235.N6_RedAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                N6_RedAgr = MyBase.GetFieldDec(Me(Me.dt740_235.N6_RedAgrColumn), Me.dt740_235.N6_RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair; it is independent of N6_TotRImpAgr even though the names are close.
        ''' </summary>
        Public Property N6_TotRAgr() As Long
            Get
                N6_TotRAgr = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRAgrColumn), Me.dt740_235.N6_TotRAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_TotRAgrColumn), Value, Me.dt740_235.N6_TotRAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_TotRAgr(ByVal bolNegative As Boolean) As Long
            Get
                N6_TotRAgr = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRAgrColumn), Me.dt740_235.N6_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column with no flag overload, like N6_Titolo and N6_CasiPar.
        ''' </summary>
        Public Property N6_Giorni() As Short
            Get
                N6_Giorni = MyBase.GetFieldShort(Me(Me.dt740_235.N6_GiorniColumn), Me.dt740_235.N6_GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(Me.dt740_235.N6_GiorniColumn), Value, Me.dt740_235.N6_GiorniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal pair; the plain getter passes False and the overload below passes the caller's
        ''' flag.
        ''' </summary>
        Public Property N6_Quota() As Decimal
            Get
                N6_Quota = MyBase.GetFieldDec(Me(Me.dt740_235.N6_QuotaColumn), Me.dt740_235.N6_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N6_QuotaColumn), Value, Me.dt740_235.N6_QuotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                N6_Quota = MyBase.GetFieldDec(Me(Me.dt740_235.N6_QuotaColumn), Me.dt740_235.N6_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair, same shape as N6_Quota.
        ''' </summary>
        Public Property N6_Affitto() As Decimal
            Get
                N6_Affitto = MyBase.GetFieldDec(Me(Me.dt740_235.N6_AffittoColumn), Me.dt740_235.N6_AffittoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt740_235.N6_AffittoColumn), Value, Me.dt740_235.N6_AffittoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                N6_Affitto = MyBase.GetFieldDec(Me(Me.dt740_235.N6_AffittoColumn), Me.dt740_235.N6_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last Short column in the file; reads and writes go through GetFieldShort and
        ''' SetField(Of Short).
        ''' </summary>
        Public Property N6_CasiPar() As Short
            Get
                N6_CasiPar = MyBase.GetFieldShort(Me(Me.dt740_235.N6_CasiParColumn), Me.dt740_235.N6_CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(Me.dt740_235.N6_CasiParColumn), Value, Me.dt740_235.N6_CasiParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Although its name looks like the numeric EseIMU columns, this one is a String with no
        ''' bolNegative overload. It maps to its own column, N6_TotREseImuColumn.
        ''' </summary>
        Public Property N6_TotREseImu() As String
            Get
                N6_TotREseImu = MyBase.GetFieldString(Me(Me.dt740_235.N6_TotREseImuColumn), Me.dt740_235.N6_TotREseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_235.N6_TotREseImuColumn), Value, Me.dt740_235.N6_TotREseImuColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N6 copy of N5_ColtDir, kept in a separate column.
        ''' </summary>
        Public Property N6_ColtDir() As String
            Get
                N6_ColtDir = MyBase.GetFieldString(Me(Me.dt740_235.N6_ColtDirColumn), Me.dt740_235.N6_ColtDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(Me.dt740_235.N6_ColtDirColumn), Value, Me.dt740_235.N6_ColtDirColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair that mirrors N5_TotReddDomImp for the N6 group.
        ''' </summary>
        Public Property N6_TotReddDomImp() As Long
            Get
                N6_TotReddDomImp = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotReddDomImpColumn), Me.dt740_235.N6_TotReddDomImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_TotReddDomImpColumn), Value, Me.dt740_235.N6_TotReddDomImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                N6_TotReddDomImp = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotReddDomImpColumn), Me.dt740_235.N6_TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair that mirrors N5_TotRImpDom; updating one group's value does not touch the
        ''' other's.
        ''' </summary>
        Public Property N6_TotRImpDom() As Long
            Get
                N6_TotRImpDom = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRImpDomColumn), Me.dt740_235.N6_TotRImpDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_TotRImpDomColumn), Value, Me.dt740_235.N6_TotRImpDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                N6_TotRImpDom = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRImpDomColumn), Me.dt740_235.N6_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Upper-case EseIMU Long column, the N6 copy of N5_TotRImpEseIMU and separate from the
        ''' String N6_TotREseImu.
        ''' </summary>
        Public Property N6_TotRImpEseIMU() As Long
            Get
                N6_TotRImpEseIMU = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRImpEseIMUColumn), Me.dt740_235.N6_TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_TotRImpEseIMUColumn), Value, Me.dt740_235.N6_TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                N6_TotRImpEseIMU = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRImpEseIMUColumn), Me.dt740_235.N6_TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last read-write Long property. Its column is the N6 twin of N5_TotRImpAgr.
        ''' </summary>
        Public Property N6_TotRImpAgr() As Long
            Get
                N6_TotRImpAgr = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRImpAgrColumn), Me.dt740_235.N6_TotRImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_235.N6_TotRImpAgrColumn), Value, Me.dt740_235.N6_TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The closing read-only overload. Like every flag overload here, it has no setter, so
        ''' writes go through the plain N6_TotRImpAgr property.
        ''' </summary>
        Public ReadOnly Property N6_TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                N6_TotRImpAgr = MyBase.GetFieldLong(Me(Me.dt740_235.N6_TotRImpAgrColumn), Me.dt740_235.N6_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#End Region

#End Region
End Class
