Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property reads and writes exactly one column of dtF24_001, passing the cell value
        ''' and that column's name to the base helpers. Renaming a column on the table changes the
        ''' name these helpers receive.
        ''' </summary>
        Public Property DataRifDCam() As String
            Get
                ' The getter hands the raw cell object to GetFieldString, so any handling of
                ' DBNull happens in that helper. The DataColumn indexer reads the Default version
                ' of the row: the proposed value while an edit begun with BeginEdit is still open,
                ' otherwise the current value.
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifDCamColumn), Me.dtF24_001.DataRifDCamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setters also read the current cell through the row indexer before writing. On a
                ' deleted row that read throws DeletedRowInaccessibleException, so the new value
                ' never reaches SetField. All setters below behave the same way.
                Me.SetField(Me(Me.dtF24_001.DataRifDCamColumn), value, Me.dtF24_001.DataRifDCamColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumVerDCam follows the same one-column pattern. The version number is kept as text, and
        ''' neither accessor checks that it is numeric or how long it is.
        ''' </summary>
        Public Property NumVerDCam() As String
            Get
                ' Both arguments come from the same NumVerDCamColumn object. If a copied line
                ' pointed the indexer at one column and ColumnName at another, the helper would
                ' read one cell but report the other column's name.
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerDCamColumn), Me.dtF24_001.NumVerDCamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Every setter passes the current cell value, then the new value, then the column
                ' name. A new property should keep this argument order so that SetField receives
                ' the cell it is replacing.
                Me.SetField(Me(Me.dtF24_001.NumVerDCamColumn), value, Me.dtF24_001.NumVerDCamColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short covers -32768 to 32767. Under Option Strict Off a caller can assign an Integer
        ''' here, and the implicit narrowing throws OverflowException at run time for values such as
        ''' 40000.
        ''' </summary>
        Public Property MaggDCam() As Short
            Get
                ' GetFieldShort is paired with the Short type. With Option Strict Off in this
                ' file, a string-returning helper here would still compile and could fail only at
                ' run time, for example on stored text such as abc.
                Return Me.GetFieldShort(Me(Me.dtF24_001.MaggDCamColumn), Me.dtF24_001.MaggDCamColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Short goes to SetField unchanged. This setter rejects neither zero nor
                ' negative values, so -1 is passed on like any other number.
                Me.SetField(Me(Me.dtF24_001.MaggDCamColumn), value, Me.dtF24_001.MaggDCamColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The N columns are independent of their unsuffixed counterparts. Each setter writes only
        ''' its own column, so keeping DataRifDCam and DataRifDCamN consistent is up to the caller.
        ''' </summary>
        Public Property DataRifDCamN() As String
            Get
                ' The getter reads through DataRifDCamNColumn, never through DataRifDCamColumn, so
                ' a value written with DataRifDCam does not show up here.
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifDCamNColumn), Me.dtF24_001.DataRifDCamNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing here leaves DataRifDCam untouched. Changing both takes two setter calls,
                ' and if the second one throws, nothing in this row undoes the first.
                Me.SetField(Me(Me.dtF24_001.DataRifDCamNColumn), value, Me.dtF24_001.DataRifDCamNColumn.ColumnName)
            End Set
        End Property
        Public Property NumVerDCamN() As String
            Get
                ' Reads the N copy of the version number from its own column, independent of
                ' NumVerDCam.
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerDCamNColumn), Me.dtF24_001.NumVerDCamNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with NumVerDCam, this setter does no format check before handing the text to
                ' SetField.
                Me.SetField(Me(Me.dtF24_001.NumVerDCamNColumn), value, Me.dtF24_001.NumVerDCamNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Short range and overflow rule as MaggDCam. This is a separate column, and it is not
        ''' derived from or kept in step with MaggDCam.
        ''' </summary>
        Public Property MaggDCamN() As Short
            Get
                ' How an empty or non-numeric cell becomes a Short is decided by GetFieldShort,
                ' not here.
                Return Me.GetFieldShort(Me(Me.dtF24_001.MaggDCamNColumn), Me.dtF24_001.MaggDCamNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Setting MaggDCamN to 5 leaves MaggDCam at whatever it held before, because each
                ' setter touches only its own column.
                Me.SetField(Me(Me.dtF24_001.MaggDCamNColumn), value, Me.dtF24_001.MaggDCamNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Held as a string column like the dates and version numbers. Nothing in this row converts
        ''' it.
        ''' </summary>
        Public Property VarDCam() As String
            Get
                ' The flag comes back as the string GetFieldString produces. Callers that compare
                ' it against expected codes must apply their own rules.
                Return Me.GetFieldString(Me(Me.dtF24_001.VarDCamColumn), Me.dtF24_001.VarDCamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any string, including an empty one, is passed to SetField. This row does not
                ' restrict the flag to a fixed set of codes.
                Me.SetField(Me(Me.dtF24_001.VarDCamColumn), value, Me.dtF24_001.VarDCamColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Groups IVS1 to IVS4 repeat the same six columns: error text, reference date, version
        ''' number, their N variants, and the variation flag. Each group reads and writes only its
        ''' own columns.
        ''' </summary>
        Public Property TraErrorIVS1() As String
            Get
                ' TraErrorIVS1 opens the IVS1 group but sits in its own column. Setting
                ' DataRifIVS1 or any other IVS1 data property neither clears nor updates it.
                Return Me.GetFieldString(Me(Me.dtF24_001.TraErrorIVS1Column), Me.dtF24_001.TraErrorIVS1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The error text changes only when a caller assigns it here.
                Me.SetField(Me(Me.dtF24_001.TraErrorIVS1Column), value, Me.dtF24_001.TraErrorIVS1Column.ColumnName)
            End Set
        End Property
        Public Property DataRifIVS1() As String
            Get
                ' The IVS1 reference date is text, read through DataRifIVS1Column only.
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifIVS1Column), Me.dtF24_001.DataRifIVS1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.DataRifIVS1Column), value, Me.dtF24_001.DataRifIVS1Column.ColumnName)
            End Set
        End Property
        Public Property NumVerIVS1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerIVS1Column), Me.dtF24_001.NumVerIVS1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter writes only NumVerIVS1Column, so NumVerIVS1N keeps its old value.
                Me.SetField(Me(Me.dtF24_001.NumVerIVS1Column), value, Me.dtF24_001.NumVerIVS1Column.ColumnName)
            End Set
        End Property
        Public Property DataRifIVS1N() As String
            Get
                ' The N date for IVS1 has its own column, which is separate from DataRifIVS1.
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifIVS1NColumn), Me.dtF24_001.DataRifIVS1NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.DataRifIVS1NColumn), value, Me.dtF24_001.DataRifIVS1NColumn.ColumnName)
            End Set
        End Property
        Public Property NumVerIVS1N() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerIVS1NColumn), Me.dtF24_001.NumVerIVS1NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As in every group, the N version number is written independently of the plain
                ' one.
                Me.SetField(Me(Me.dtF24_001.NumVerIVS1NColumn), value, Me.dtF24_001.NumVerIVS1NColumn.ColumnName)
            End Set
        End Property
        Public Property VarIVS1() As String
            Get
                ' The IVS1 variation flag is read like VarDCam, with no conversion in this row.
                Return Me.GetFieldString(Me(Me.dtF24_001.VarIVS1Column), Me.dtF24_001.VarIVS1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.VarIVS1Column), value, Me.dtF24_001.VarIVS1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same layout as IVS1, bound to the IVS2 columns only.
        ''' </summary>
        Public Property TraErrorIVS2() As String
            Get
                ' Each group has its own error column. An error stored for IVS2 does not appear in
                ' TraErrorIVS1, TraErrorIVS3 or TraErrorIVS4.
                Return Me.GetFieldString(Me(Me.dtF24_001.TraErrorIVS2Column), Me.dtF24_001.TraErrorIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.TraErrorIVS2Column), value, Me.dtF24_001.TraErrorIVS2Column.ColumnName)
            End Set
        End Property
        Public Property DataRifIVS2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifIVS2Column), Me.dtF24_001.DataRifIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The IVS2 setters reference only IVS2 columns. A copied line that kept an IVS1
                ' column would silently write into the wrong group.
                Me.SetField(Me(Me.dtF24_001.DataRifIVS2Column), value, Me.dtF24_001.DataRifIVS2Column.ColumnName)
            End Set
        End Property
        Public Property NumVerIVS2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerIVS2Column), Me.dtF24_001.NumVerIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The version number for IVS2 is stored as text without validation.
                Me.SetField(Me(Me.dtF24_001.NumVerIVS2Column), value, Me.dtF24_001.NumVerIVS2Column.ColumnName)
            End Set
        End Property
        Public Property DataRifIVS2N() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifIVS2NColumn), Me.dtF24_001.DataRifIVS2NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing the N date does not touch DataRifIVS2, so the pair can differ until both
                ' are set.
                Me.SetField(Me(Me.dtF24_001.DataRifIVS2NColumn), value, Me.dtF24_001.DataRifIVS2NColumn.ColumnName)
            End Set
        End Property
        Public Property NumVerIVS2N() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerIVS2NColumn), Me.dtF24_001.NumVerIVS2NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.NumVerIVS2NColumn), value, Me.dtF24_001.NumVerIVS2NColumn.ColumnName)
            End Set
        End Property
        Public Property VarIVS2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.VarIVS2Column), Me.dtF24_001.VarIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The flag for IVS2 is written as given, empty strings included.
                Me.SetField(Me(Me.dtF24_001.VarIVS2Column), value, Me.dtF24_001.VarIVS2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same layout as IVS1, bound to the IVS3 columns only.
        ''' </summary>
        Public Property TraErrorIVS3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.TraErrorIVS3Column), Me.dtF24_001.TraErrorIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This writes the IVS3 error text. Clearing it is likewise up to the caller.
                Me.SetField(Me(Me.dtF24_001.TraErrorIVS3Column), value, Me.dtF24_001.TraErrorIVS3Column.ColumnName)
            End Set
        End Property
        Public Property DataRifIVS3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifIVS3Column), Me.dtF24_001.DataRifIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The IVS3 date is stored as plain text; no date parsing happens on the way in or
                ' out.
                Me.SetField(Me(Me.dtF24_001.DataRifIVS3Column), value, Me.dtF24_001.DataRifIVS3Column.ColumnName)
            End Set
        End Property
        Public Property NumVerIVS3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerIVS3Column), Me.dtF24_001.NumVerIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' NumVerIVS3 and NumVerIVS3N are kept apart, exactly as in the other groups.
                Me.SetField(Me(Me.dtF24_001.NumVerIVS3Column), value, Me.dtF24_001.NumVerIVS3Column.ColumnName)
            End Set
        End Property
        Public Property DataRifIVS3N() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifIVS3NColumn), Me.dtF24_001.DataRifIVS3NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.DataRifIVS3NColumn), value, Me.dtF24_001.DataRifIVS3NColumn.ColumnName)
            End Set
        End Property
        Public Property NumVerIVS3N() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerIVS3NColumn), Me.dtF24_001.NumVerIVS3NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The N version for IVS3 is written only to its own column.
                Me.SetField(Me(Me.dtF24_001.NumVerIVS3NColumn), value, Me.dtF24_001.NumVerIVS3NColumn.ColumnName)
            End Set
        End Property
        Public Property VarIVS3() As String
            Get
                ' The IVS3 flag is read the same way as the other groups' flags.
                Return Me.GetFieldString(Me(Me.dtF24_001.VarIVS3Column), Me.dtF24_001.VarIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.VarIVS3Column), value, Me.dtF24_001.VarIVS3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same layout as IVS1, bound to the IVS4 columns only.
        ''' </summary>
        Public Property TraErrorIVS4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.TraErrorIVS4Column), Me.dtF24_001.TraErrorIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This is the last group's error column, set independently of the IVS4 data
                ' properties below.
                Me.SetField(Me(Me.dtF24_001.TraErrorIVS4Column), value, Me.dtF24_001.TraErrorIVS4Column.ColumnName)
            End Set
        End Property
        Public Property DataRifIVS4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifIVS4Column), Me.dtF24_001.DataRifIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The IVS4 reference date is written only to DataRifIVS4Column.
                Me.SetField(Me(Me.dtF24_001.DataRifIVS4Column), value, Me.dtF24_001.DataRifIVS4Column.ColumnName)
            End Set
        End Property
        Public Property NumVerIVS4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerIVS4Column), Me.dtF24_001.NumVerIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The version number for IVS4 is held as text; this setter adds no checks.
                Me.SetField(Me(Me.dtF24_001.NumVerIVS4Column), value, Me.dtF24_001.NumVerIVS4Column.ColumnName)
            End Set
        End Property
        Public Property DataRifIVS4N() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.DataRifIVS4NColumn), Me.dtF24_001.DataRifIVS4NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The N date for IVS4 is independent of DataRifIVS4.
                Me.SetField(Me(Me.dtF24_001.DataRifIVS4NColumn), value, Me.dtF24_001.DataRifIVS4NColumn.ColumnName)
            End Set
        End Property
        Public Property NumVerIVS4N() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.NumVerIVS4NColumn), Me.dtF24_001.NumVerIVS4NColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.NumVerIVS4NColumn), value, Me.dtF24_001.NumVerIVS4NColumn.ColumnName)
            End Set
        End Property
        Public Property VarIVS4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.VarIVS4Column), Me.dtF24_001.VarIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' VarIVS4 closes the repeated group layout. Adding an IVS5 would need six more
                ' properties and matching table columns.
                Me.SetField(Me(Me.dtF24_001.VarIVS4Column), value, Me.dtF24_001.VarIVS4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Date and time of the variation live in separate string columns. Setting one leaves the
        ''' other untouched, so a single moment needs both setters called.
        ''' </summary>
        Public Property DatVarAccIci9() As String
            Get
                ' The date is returned as stored text; this getter does not parse or format it.
                Return Me.GetFieldString(Me(Me.dtF24_001.DatVarAccIci9Column), Me.dtF24_001.DatVarAccIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This writes only the date. A moment recorded here needs OraVarAccIci9 set as
                ' well, and neither setter checks that the other is filled.
                Me.SetField(Me(Me.dtF24_001.DatVarAccIci9Column), value, Me.dtF24_001.DatVarAccIci9Column.ColumnName)
            End Set
        End Property
        Public Property OraVarAccIci9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.OraVarAccIci9Column), Me.dtF24_001.OraVarAccIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The time column is written on its own, so a time without a date is possible at
                ' this level.
                Me.SetField(Me(Me.dtF24_001.OraVarAccIci9Column), value, Me.dtF24_001.OraVarAccIci9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same date/time split as the DatVarAccIci9 and OraVarAccIci9 pair, held in its own two
        ''' columns.
        ''' </summary>
        Public Property DatVarSalIci9() As String
            Get
                ' This pair follows the same rules as DatVarAccIci9 and OraVarAccIci9, but in
                ' separate columns.
                Return Me.GetFieldString(Me(Me.dtF24_001.DatVarSalIci9Column), Me.dtF24_001.DatVarSalIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_001.DatVarSalIci9Column), value, Me.dtF24_001.DatVarSalIci9Column.ColumnName)
            End Set
        End Property
        Public Property OraVarSalIci9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_001.OraVarSalIci9Column), Me.dtF24_001.OraVarSalIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting the time leaves DatVarSalIci9 untouched.
                Me.SetField(Me(Me.dtF24_001.OraVarSalIci9Column), value, Me.dtF24_001.OraVarSalIci9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This date has no matching time column in this row.
        ''' </summary>
        Public Property DatVarIrap1() As String
            Get
                ' This property is bound to dtF24_001. The DatVarIrap1 in _F24_100Row reads a
                ' different table's column, and a value set on one row type is not seen by the
                ' other.
                Return Me.GetFieldString(Me(Me.dtF24_001.DatVarIrap1Column), Me.dtF24_001.DatVarIrap1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with the other date strings, no format is enforced before SetField.
                Me.SetField(Me(Me.dtF24_001.DatVarIrap1Column), value, Me.dtF24_001.DatVarIrap1Column.ColumnName)
            End Set
        End Property

    End Class

End Class
