' Typed accessors for the _740_235Row rows of the ds740_235 dataset, each property mapped to one
' column of the table object reached through dt740_235. Every getter and setter calls CheckProp
' first, then indexes the row with the column object and hands both the cell value and the column
' name to a base-class helper: GetFieldString, GetFieldShort, GetFieldlong or GetFieldDec for
' reads, SetField for writes. Every Int64 and Decimal column comes as a pair: a read-write
' property that passes False as the helper's last argument, and a read-only overload taking
' bolNegative that forwards the caller's flag instead. String and Int16 columns have no such
' overload. The accessors keep no state of their own, so all values live in the row's cells.
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_235
    Inherits DataSetBase

    Partial Public Class _740_235Row
        Inherits DataRowBase


        ''' <summary>
        ''' String column accessor. Reads go through GetFieldString and writes through SetField,
        ''' with the column name passed next to the cell so both helpers know which column they are
        ''' handling.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                ' Runs before every read and write in this class, including the read-only
                ' overloads, so a new accessor should keep calling it first to behave like its
                ' siblings.
                Me.CheckProp()
                ' Me(column) indexes the row by the DataColumn object rather than by name or
                ' ordinal, so the lookup follows the column object even if its position in the
                ' table changes.
                Return GetFieldString(Me(Me.dt740_235.ChiaveMovColumn), Me.dt740_235.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                ' Visual Basic names are case-insensitive, so the lowercase value here is the
                ' Value parameter of this Set block.
                SetField(Me(Me.dt740_235.ChiaveMovColumn), value, Me.dt740_235.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Int16 column, read through GetFieldShort, which takes no bolNegative argument, so this
        ''' property has no read-only overload.
        ''' </summary>
        Public Property Riporto() As Int16
            Get
                Me.CheckProp()
                ' The column name is passed again alongside the indexed cell, the same pattern
                ' every getter in this class follows.
                Return GetFieldShort(Me(Me.dt740_235.RiportoColumn), Me.dt740_235.RiportoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.RiportoColumn), value, Me.dt740_235.RiportoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Int16 column with the same shape as Riporto: CheckProp, then GetFieldShort to read or
        ''' SetField to write.
        ''' </summary>
        Public Property Calc_A() As Int16
            Get
                Me.CheckProp()
                Return GetFieldShort(Me(Me.dt740_235.Calc_AColumn), Me.dt740_235.Calc_AColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.Calc_AColumn), value, Me.dt740_235.Calc_AColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' String accessor; like every String property here it has no bolNegative overload, because
        ''' GetFieldString takes no such flag.
        ''' </summary>
        Public Property CodCom() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.CodComColumn), Me.dt740_235.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.CodComColumn), value, Me.dt740_235.CodComColumn.ColumnName)
            End Set
        End Property


        Public Property FlagLoc() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.FlagLocColumn), Me.dt740_235.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.FlagLocColumn), value, Me.dt740_235.FlagLocColumn.ColumnName)
            End Set
        End Property


        Public Property Comune() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.ComuneColumn), Me.dt740_235.ComuneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.ComuneColumn), value, Me.dt740_235.ComuneColumn.ColumnName)
            End Set
        End Property


        Public Property ComLoc() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.ComLocColumn), Me.dt740_235.ComLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.ComLocColumn), value, Me.dt740_235.ComLocColumn.ColumnName)
            End Set
        End Property


        Public Property Prov() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.ProvColumn), Me.dt740_235.ProvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.ProvColumn), value, Me.dt740_235.ProvColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Int64 column read with GetFieldlong. The parameterless form fixes the helper's last
        ''' argument to False; callers that need the other behaviour use the IdImmobile(bolNegative)
        ''' overload below.
        ''' </summary>
        Public Property IdImmobile() As Int64
            Get
                Me.CheckProp()
                ' The literal False is the only difference from the indexed overload's getter, so
                ' both forms read the same cell.
                Return GetFieldlong(Me(Me.dt740_235.IdImmobileColumn), Me.dt740_235.IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.IdImmobileColumn), value, Me.dt740_235.IdImmobileColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload of IdImmobile told apart by its Boolean parameter, so IdImmobile(True) resolves
        ''' here. It is ReadOnly, so writes always go through the parameterless property's setter.
        ''' </summary>
        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Int64
            Get
                Me.CheckProp()
                ' Forwards the caller's bolNegative unchanged to GetFieldlong; passing False gives
                ' the same result as the parameterless IdImmobile.
                Return GetFieldlong(Me(Me.dt740_235.IdImmobileColumn), Me.dt740_235.IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column; from here through Annota every property follows the plain String pattern
        ''' with no overload.
        ''' </summary>
        Public Property Sezione() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.SezioneColumn), Me.dt740_235.SezioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.SezioneColumn), value, Me.dt740_235.SezioneColumn.ColumnName)
            End Set
        End Property


        Public Property Foglio() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.FoglioColumn), Me.dt740_235.FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.FoglioColumn), value, Me.dt740_235.FoglioColumn.ColumnName)
            End Set
        End Property


        Public Property Particella() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.ParticellaColumn), Me.dt740_235.ParticellaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.ParticellaColumn), value, Me.dt740_235.ParticellaColumn.ColumnName)
            End Set
        End Property


        Public Property SubAlt() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.SubAltColumn), Me.dt740_235.SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.SubAltColumn), value, Me.dt740_235.SubAltColumn.ColumnName)
            End Set
        End Property


        Public Property NumProt() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.NumProtColumn), Me.dt740_235.NumProtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.NumProtColumn), value, Me.dt740_235.NumProtColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' AnnoIMU is kept as a String column, so it is read with GetFieldString and gets no
        ''' numeric conversion in this class.
        ''' </summary>
        Public Property AnnoIMU() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.AnnoIMUColumn), Me.dt740_235.AnnoIMUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.AnnoIMUColumn), value, Me.dt740_235.AnnoIMUColumn.ColumnName)
            End Set
        End Property


        Public Property PartCat() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.PartCatColumn), Me.dt740_235.PartCatColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.PartCatColumn), value, Me.dt740_235.PartCatColumn.ColumnName)
            End Set
        End Property


        Public Property Classe() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.ClasseColumn), Me.dt740_235.ClasseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.ClasseColumn), value, Me.dt740_235.ClasseColumn.ColumnName)
            End Set
        End Property


        Public Property IdTer() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.IdTerColumn), Me.dt740_235.IdTerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.IdTerColumn), value, Me.dt740_235.IdTerColumn.ColumnName)
            End Set
        End Property


        Public Property Annota() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.AnnotaColumn), Me.dt740_235.AnnotaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.AnnotaColumn), value, Me.dt740_235.AnnotaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' String column; unlike the other N1_ columns below it, it is read with GetFieldString, so
        ''' it has no bolNegative overload.
        ''' </summary>
        Public Property N1_TerrPrec() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.N1_TerrPrecColumn), Me.dt740_235.N1_TerrPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_TerrPrecColumn), value, Me.dt740_235.N1_TerrPrecColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Decimal column read with GetFieldDec, passing False as the last argument; the
        ''' N1_RedDom(bolNegative) overload lets callers choose that flag.
        ''' </summary>
        Public Property N1_RedDom() As Decimal
            Get
                Me.CheckProp()
                Return GetFieldDec(Me(Me.dt740_235.N1_RedDomColumn), Me.dt740_235.N1_RedDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_RedDomColumn), value, Me.dt740_235.N1_RedDomColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only Decimal overload. N1_RedDom(False) and the parameterless N1_RedDom call
        ''' GetFieldDec with identical arguments.
        ''' </summary>
        Public ReadOnly Property N1_RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                Me.CheckProp()
                Return GetFieldDec(Me(Me.dt740_235.N1_RedDomColumn), Me.dt740_235.N1_RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column using the same pair shape as IdImmobile: read-write with False, plus a
        ''' read-only overload taking the flag.
        ''' </summary>
        Public Property N1_TotRDom() As Int64
            Get
                Me.CheckProp()
                Return GetFieldlong(Me(Me.dt740_235.N1_TotRDomColumn), Me.dt740_235.N1_TotRDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_TotRDomColumn), value, Me.dt740_235.N1_TotRDomColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for N1_TotRDom; changing the column here without
        ''' changing the parameterless property would make the two forms read different cells.
        ''' </summary>
        Public ReadOnly Property N1_TotRDom(ByVal bolNegative As Boolean) As Int64
            Get
                Me.CheckProp()
                Return GetFieldlong(Me(Me.dt740_235.N1_TotRDomColumn), Me.dt740_235.N1_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int16 column read through GetFieldShort, so unlike its Decimal and Int64 neighbours it
        ''' has no bolNegative overload.
        ''' </summary>
        Public Property N1_Titolo() As Int16
            Get
                Me.CheckProp()
                Return GetFieldShort(Me(Me.dt740_235.N1_TitoloColumn), Me.dt740_235.N1_TitoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_TitoloColumn), value, Me.dt740_235.N1_TitoloColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Decimal pair, same as N1_RedDom: the parameterless getter passes False to GetFieldDec.
        ''' </summary>
        Public Property N1_RedAgr() As Decimal
            Get
                Me.CheckProp()
                Return GetFieldDec(Me(Me.dt740_235.N1_RedAgrColumn), Me.dt740_235.N1_RedAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_RedAgrColumn), value, Me.dt740_235.N1_RedAgrColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload for N1_RedAgr that forwards the caller's flag to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property N1_RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Me.CheckProp()
                Return GetFieldDec(Me(Me.dt740_235.N1_RedAgrColumn), Me.dt740_235.N1_RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 pair for N1_TotRAgr, read through GetFieldlong.
        ''' </summary>
        Public Property N1_TotRAgr() As Int64
            Get
                Me.CheckProp()
                Return GetFieldlong(Me(Me.dt740_235.N1_TotRAgrColumn), Me.dt740_235.N1_TotRAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_TotRAgrColumn), value, Me.dt740_235.N1_TotRAgrColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload for N1_TotRAgr; the setter lives only on the parameterless form.
        ''' </summary>
        Public ReadOnly Property N1_TotRAgr(ByVal bolNegative As Boolean) As Int64
            Get
                Me.CheckProp()
                Return GetFieldlong(Me(Me.dt740_235.N1_TotRAgrColumn), Me.dt740_235.N1_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int16 column with no overload, read through GetFieldShort.
        ''' </summary>
        Public Property N1_Giorni() As Int16
            Get
                Me.CheckProp()
                Return GetFieldShort(Me(Me.dt740_235.N1_GiorniColumn), Me.dt740_235.N1_GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_GiorniColumn), value, Me.dt740_235.N1_GiorniColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Decimal pair for N1_Quota; the parameterless getter passes False.
        ''' </summary>
        Public Property N1_Quota() As Decimal
            Get
                Me.CheckProp()
                Return GetFieldDec(Me(Me.dt740_235.N1_QuotaColumn), Me.dt740_235.N1_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_QuotaColumn), value, Me.dt740_235.N1_QuotaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative through to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property N1_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Me.CheckProp()
                Return GetFieldDec(Me(Me.dt740_235.N1_QuotaColumn), Me.dt740_235.N1_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Decimal pair for N1_Affitto, same shape as N1_Quota.
        ''' </summary>
        Public Property N1_Affitto() As Decimal
            Get
                Me.CheckProp()
                Return GetFieldDec(Me(Me.dt740_235.N1_AffittoColumn), Me.dt740_235.N1_AffittoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_AffittoColumn), value, Me.dt740_235.N1_AffittoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload for N1_Affitto forwarding bolNegative.
        ''' </summary>
        Public ReadOnly Property N1_Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                Me.CheckProp()
                Return GetFieldDec(Me(Me.dt740_235.N1_AffittoColumn), Me.dt740_235.N1_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int16 column with no overload.
        ''' </summary>
        Public Property N1_CasiPar() As Int16
            Get
                Me.CheckProp()
                Return GetFieldShort(Me(Me.dt740_235.N1_CasiParColumn), Me.dt740_235.N1_CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_CasiParColumn), value, Me.dt740_235.N1_CasiParColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' String column, so it is read with GetFieldString and has no bolNegative overload.
        ''' </summary>
        Public Property N1_TotREseImu() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.N1_TotREseImuColumn), Me.dt740_235.N1_TotREseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_TotREseImuColumn), value, Me.dt740_235.N1_TotREseImuColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' String column following the plain getter and setter pattern.
        ''' </summary>
        Public Property N1_ColtDir() As String
            Get
                Me.CheckProp()
                Return GetFieldString(Me(Me.dt740_235.N1_ColtDirColumn), Me.dt740_235.N1_ColtDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_ColtDirColumn), value, Me.dt740_235.N1_ColtDirColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Int64 pair for N1_TotReddDomImp, read through GetFieldlong with False in the
        ''' parameterless form.
        ''' </summary>
        Public Property N1_TotReddDomImp() As Int64
            Get
                Me.CheckProp()
                Return GetFieldlong(Me(Me.dt740_235.N1_TotReddDomImpColumn), Me.dt740_235.N1_TotReddDomImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.CheckProp()
                SetField(Me(Me.dt740_235.N1_TotReddDomImpColumn), value, Me.dt740_235.N1_TotReddDomImpColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload for N1_TotReddDomImp. Like every overload in this class it repeats
        ''' the CheckProp call and the column reference of its parameterless partner, so a change to
        ''' the column must touch both.
        ''' </summary>
        Public ReadOnly Property N1_TotReddDomImp(ByVal bolNegative As Boolean) As Int64
            Get
                Me.CheckProp()
                Return GetFieldlong(Me(Me.dt740_235.N1_TotReddDomImpColumn), Me.dt740_235.N1_TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
