' Typed accessors for the row type of the dtF24_100 table inside dsTraVer_Dichiarazione, exposing
' each column as a String or Short property instead of an untyped DataRow cell. Each getter reads
' the cell through the DataRow indexer and passes it, with the column name, to GetFieldString or
' GetFieldShort. Each setter passes the cell's present value, the new value and the column name to
' SetField, which performs the write. No property holds state of its own; the DataRow is the only
' storage, so rows from Select, Rows or NewRow all see the same values. The column objects come
' from dtF24_100.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase
#Region "DataTable _F24_100Row"
    Partial Public Class _F24_100Row
        Inherits DataRowBase


        ''' <summary>
        ''' All properties below repeat one pattern. The column is addressed by its DataColumn
        ''' object from dtF24_100, and its name is passed as a separate argument. Renaming a column
        ''' in the table definition changes both arguments together. Adding a column means adding it
        ''' to dtF24_100 and copying this getter/setter pair with the matching helper for its type.
        ''' </summary>
        Public Property Periodo() As String
            Get
                ' The indexer runs before GetFieldString and returns the row's default version.
                ' During BeginEdit that is the proposed value, not the committed one. On a row in
                ' the Deleted state, the DataRow indexer throws before the helper is reached.
                Return Me.GetFieldString(Me(dtF24_100.PeriodoColumn), dtF24_100.PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter never assigns the indexer itself. Whatever the write does beyond
                ' storing the value, including the row's change to Modified and any handling of
                ' the present value passed here, is decided by SetField. The present value is read
                ' first, so the Deleted-row exception above also applies to writes.
                Me.SetField(Me(dtF24_100.PeriodoColumn), value, dtF24_100.PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed as String, so callers get text rather than a Date. Comparing or sorting these
        ''' values compares strings, not dates.
        ''' </summary>
        Public Property DataRif() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifColumn), dtF24_100.DataRifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.DataRifColumn), value, dtF24_100.DataRifColumn.ColumnName)
            End Set
        End Property

        Public Property NumVer() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerColumn), dtF24_100.NumVerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.NumVerColumn), value, dtF24_100.NumVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First Short column, read through GetFieldShort rather than GetFieldString. The Short
        ''' type limits values to -32768 through 32767. An Integer outside that range fails when the
        ''' caller converts it, before this setter runs.
        ''' </summary>
        Public Property NumRate() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumRateColumn), dtF24_100.NumRateColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The same SetField call serves both the String and the Short setters. This setter
                ' does no type-specific handling before handing the value over.
                Me.SetField(Me(dtF24_100.NumRateColumn), value, dtF24_100.NumRateColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Begins the Iva group. DataRifIva, NumVerIva and NumRateIva, below, mirror DataRif,
        ''' NumVer and NumRate above with the same types (String, String, Short). Code that copies
        ''' one group into the other can pair the properties by name.
        ''' </summary>
        Public Property Versato_Iva() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.Versato_IvaColumn), dtF24_100.Versato_IvaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.Versato_IvaColumn), value, dtF24_100.Versato_IvaColumn.ColumnName)
            End Set
        End Property

        Public Property DataRifIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifIvaColumn), dtF24_100.DataRifIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.DataRifIvaColumn), value, dtF24_100.DataRifIvaColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerIvaColumn), dtF24_100.NumVerIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.NumVerIvaColumn), value, dtF24_100.NumVerIvaColumn.ColumnName)
            End Set
        End Property

        Public Property NumRateIva() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumRateIvaColumn), dtF24_100.NumRateIvaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.NumRateIvaColumn), value, dtF24_100.NumRateIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N-suffixed Short column follows the same read and write path as Versato_Iva. The two
        ''' columns are independent cells, and neither setter touches the other.
        ''' </summary>
        Public Property Versato_IvaN() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.Versato_IvaNColumn), dtF24_100.Versato_IvaNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.Versato_IvaNColumn), value, dtF24_100.Versato_IvaNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A String column in the Iva group. Any length or format limit on the stored text comes
        ''' from the column or SetField, not from this property.
        ''' </summary>
        Public Property VarIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.VarIvaColumn), dtF24_100.VarIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.VarIvaColumn), value, dtF24_100.VarIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed as String like the other columns whose names start with TraErr. Nothing here
        ''' converts or interprets the text.
        ''' </summary>
        Public Property TraErrorIVA() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.TraErrorIVAColumn), dtF24_100.TraErrorIVAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.TraErrorIVAColumn), value, dtF24_100.TraErrorIVAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarIva and OraVarIva, the next property, are two separate String cells. Setting one
        ''' leaves the other unchanged, so callers that change both must set each.
        ''' </summary>
        Public Property DatVarIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DatVarIvaColumn), dtF24_100.DatVarIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.DatVarIvaColumn), value, dtF24_100.DatVarIvaColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarIva() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.OraVarIvaColumn), dtF24_100.OraVarIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.OraVarIvaColumn), value, dtF24_100.OraVarIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Begins the Uni group of five properties, DataRifUni through NumGGUni. The group is
        ''' String, String, Short, Short, Short. The same five reappear after Filler01 with an N
        ''' suffix and the same types.
        ''' </summary>
        Public Property DataRifUni() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifUniColumn), dtF24_100.DataRifUniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.DataRifUniColumn), value, dtF24_100.DataRifUniColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerUni() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerUniColumn), dtF24_100.NumVerUniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.NumVerUniColumn), value, dtF24_100.NumVerUniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Short cells in the Uni group all go through GetFieldShort. Assigning one of them
        ''' never changes the String properties beside it.
        ''' </summary>
        Public Property MaggUni() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.MaggUniColumn), dtF24_100.MaggUniColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.MaggUniColumn), value, dtF24_100.MaggUniColumn.ColumnName)
            End Set
        End Property

        Public Property NumRateUni() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumRateUniColumn), dtF24_100.NumRateUniColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.NumRateUniColumn), value, dtF24_100.NumRateUniColumn.ColumnName)
            End Set
        End Property

        Public Property NumGGUni() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumGGUniColumn), dtF24_100.NumGGUniColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.NumGGUniColumn), value, dtF24_100.NumGGUniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler01 sits between the Uni and UniN groups. It is read and written through the same
        ''' helpers as the other Short columns, so it can be assigned like any other column.
        ''' </summary>
        Public Property Filler01() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.Filler01Column), dtF24_100.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.Filler01Column), value, dtF24_100.Filler01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Start of the N-suffixed copy of the Uni group. Each property maps to its own column in
        ''' dtF24_100, so Uni and UniN values can differ on the same row.
        ''' </summary>
        Public Property DataRifUniN() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifUniNColumn), dtF24_100.DataRifUniNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.DataRifUniNColumn), value, dtF24_100.DataRifUniNColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerUniN() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerUniNColumn), dtF24_100.NumVerUniNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.NumVerUniNColumn), value, dtF24_100.NumVerUniNColumn.ColumnName)
            End Set
        End Property

        Public Property MaggUniN() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.MaggUniNColumn), dtF24_100.MaggUniNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.MaggUniNColumn), value, dtF24_100.MaggUniNColumn.ColumnName)
            End Set
        End Property

        Public Property NumRateUniN() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumRateUniNColumn), dtF24_100.NumRateUniNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.NumRateUniNColumn), value, dtF24_100.NumRateUniNColumn.ColumnName)
            End Set
        End Property

        Public Property NumGGUniN() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumGGUniNColumn), dtF24_100.NumGGUniNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.NumGGUniNColumn), value, dtF24_100.NumGGUniNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler02 closes the UniN group in the same place Filler01 closes the Uni group. It is
        ''' also a Short.
        ''' </summary>
        Public Property Filler02() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.Filler02Column), dtF24_100.Filler02Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.Filler02Column), value, dtF24_100.Filler02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A String column after the two Uni groups. Its getter and setter use only VarUniColumn.
        ''' </summary>
        Public Property VarUni() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.VarUniColumn), dtF24_100.VarUniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.VarUniColumn), value, dtF24_100.VarUniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A String column. The accessors pass the cell through unchanged apart from whatever
        ''' GetFieldString and SetField do.
        ''' </summary>
        Public Property TraErr760_I() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.TraErr760_IColumn), dtF24_100.TraErr760_IColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.TraErr760_IColumn), value, dtF24_100.TraErr760_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarSalUni and OraVarSalUni, the next property, are separate String cells, like the
        ''' DatVarIva/OraVarIva pair above.
        ''' </summary>
        Public Property DatVarSalUni() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DatVarSalUniColumn), dtF24_100.DatVarSalUniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.DatVarSalUniColumn), value, dtF24_100.DatVarSalUniColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarSalUni() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.OraVarSalUniColumn), dtF24_100.OraVarSalUniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.OraVarSalUniColumn), value, dtF24_100.OraVarSalUniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Begins the Ac2 properties. DataRifAc2 and NumVerAc2 are Strings, followed by the Short
        ''' columns ending in _IIAcc.
        ''' </summary>
        Public Property DataRifAc2() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifAc2Column), dtF24_100.DataRifAc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.DataRifAc2Column), value, dtF24_100.DataRifAc2Column.ColumnName)
            End Set
        End Property

        Public Property NumVerAc2() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerAc2Column), dtF24_100.NumVerAc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.NumVerAc2Column), value, dtF24_100.NumVerAc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short, so it is subject to the same range limit as the other Short properties.
        ''' </summary>
        Public Property NumRateUni_IIAcc() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumRateUni_IIAccColumn), dtF24_100.NumRateUni_IIAccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.NumRateUni_IIAccColumn), value, dtF24_100.NumRateUni_IIAccColumn.ColumnName)
            End Set
        End Property

        Public Property NumGGUni_IIAcc() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumGGUni_IIAccColumn), dtF24_100.NumGGUni_IIAccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.NumGGUni_IIAccColumn), value, dtF24_100.NumGGUni_IIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataAc2N and NumAc2N are the N-suffixed String counterparts of DataRifAc2 and NumVerAc2,
        ''' each stored in its own column.
        ''' </summary>
        Public Property DataAc2N() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataAc2NColumn), dtF24_100.DataAc2NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.DataAc2NColumn), value, dtF24_100.DataAc2NColumn.ColumnName)
            End Set
        End Property

        Public Property NumAc2N() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumAc2NColumn), dtF24_100.NumAc2NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtF24_100.NumAc2NColumn), value, dtF24_100.NumAc2NColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last accessor follows the same Short pattern. Each new column added after it needs a
        ''' matching column object in dtF24_100 before its accessor can compile.
        ''' </summary>
        Public Property NumRateUniN_IIAcc() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumRateUniN_IIAccColumn), dtF24_100.NumRateUniN_IIAccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtF24_100.NumRateUniN_IIAccColumn), value, dtF24_100.NumRateUniN_IIAccColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
