Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_012
    Inherits DataSetBase

    Partial Public Class _740_012DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every column of this table is reached through a read-only property like this one.
        ''' There is no setter, so callers cannot swap the DataColumn object. They can only read
        ''' or write row values through it. The property returns the field exactly as it is,
        ''' with no check, so if the field holds Nothing the caller gets Nothing.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The returned DataColumn can index a DataRow directly, as in
                ' row(table.FLAGColumn). This skips the lookup by name, and it keeps working
                ' if the column's ColumnName is changed. Passing it to a row of a different
                ' table throws an ArgumentException in ADO.NET, because the column does not
                ' belong to that table.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Declaring these properties in a different order has no effect at run time. The
        ''' column order of a DataTable comes from the order the columns were added to its
        ''' Columns collection, not from where the accessors sit in this file.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' The getter only reads the field, so calling it again is cheap. While the field
                ' is not reassigned, it returns the same DataColumn object each time, so two
                ' accessor results can be compared with Is instead of by ColumnName.
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' There is no Set block, so assigning to OraVarColumn does not compile. A value is written
        ''' through a row, as in row(table.OraVarColumn) = value, and that write moves an Unchanged
        ''' row to the Modified state.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' The returned column's Ordinal is its current index in the table's Columns
                ' collection. That index shifts if an earlier column is removed, so keeping this
                ' DataColumn object is steadier than keeping its Ordinal.
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' The row indexer returns Object. A cell holding DBNull.Value makes a direct CBool or CInt
        ''' throw InvalidCastException, so row.IsNull(table.FlagEditColumn) should be tested before
        ''' converting.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' FLAG, FlagEdit and FlagUtiCre are three separate accessors whose names differ in
                ' case as well as in length. Going through the accessors avoids spelling those
                ' column names by hand.
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' This accessor and ChiaveCustomColumn only expose the columns. Nothing in this class
        ''' links either one to another table or enforces uniqueness. Any relation or key has to
        ''' be declared on the DataSet or DataTable itself.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' Rows.Find only searches the table's PrimaryKey columns and throws
                ' MissingPrimaryKeyException when none is set. To look rows up by this column
                ' alone, use DataTable.Select or a DataView RowFilter built from its ColumnName.
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are distinct column objects. A row can hold unrelated
        ''' values in the two, and no getter here keeps them in step.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' Writing through this column can fail in ADO.NET without any check here. For
                ' example, a value that does not convert to the column's DataType throws, and so
                ' does a DBNull.Value when AllowDBNull is False.
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Writing through row(table.Calc_XColumn) raises the table's ColumnChanging event before
        ''' the value is stored and ColumnChanged after it. Any handler attached to those events
        ''' runs for every such write.
        ''' </summary>
        Public ReadOnly Property Calc_XColumn() As DataColumn
            Get
                ' If a column has an Expression set, ADO.NET computes its value and rejects direct
                ' writes. Whether that applies to this column depends on how it was configured,
                ' not on this getter.
                Return Me.dcCalc_X
            End Get
        End Property

        ''' <summary>
        ''' row(table.ForzaQuadroColumn, DataRowVersion.Original) reads the value as it was before
        ''' the last AcceptChanges. Comparing it with the current value shows whether this cell was
        ''' edited.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                ' After row.RejectChanges, the current value read through this column returns to
                ' the original one. After AcceptChanges, the current value becomes the new
                ' original.
                Return Me.dcForzaQuadro
            End Get
        End Property

        ''' <summary>
        ''' The name contains UtiCre but starts with Ini. A search for names starting with UtiCre
        ''' misses it, while a search for names containing UtiCre also returns FlagUtiCre and the
        ''' eleven UtiCre columns further down.
        ''' </summary>
        Public ReadOnly Property IniUtiCreColumn() As DataColumn
            Get
                ' In VB, row(column) for a null cell returns DBNull.Value, not Nothing. A test
                ' such as row(table.IniUtiCreColumn) Is Nothing is False for an empty cell, so use
                ' IsNull or compare with DBNull.Value.
                Return Me.dcIniUtiCre
            End Get
        End Property

        ''' <summary>
        ''' X1 is the only line number with two underscore columns, X1_ZFU and X1_AltEccVersSaldo.
        ''' Both are declared before X1Debito, while every other underscore column follows the plain
        ''' columns of its line.
        ''' </summary>
        Public ReadOnly Property X1_ZFUColumn() As DataColumn
            Get
                ' X1_ZFU and X1_AltEccVersSaldo are independent columns. Neither getter reads the
                ' other or any X1 plain column.
                Return Me.dcX1_ZFU
            End Get
        End Property

        ''' <summary>
        ''' This is one of thirteen accessors that add a name part after an underscore to a line
        ''' number. The others are X1_ZFU, X4_DaLC, X15_DaRM, X16_DaRM, X18_DaRM, X20_DaRT,
        ''' X21_DaRT, X25_DaRW, X26_DaRW, X27_DaRW, X31_DaLM and X36_DaRQ. These columns follow
        ''' no shared suffix pattern, so a loop over the regular suffixes will skip them.
        ''' </summary>
        Public ReadOnly Property X1_AltEccVersSaldoColumn() As DataColumn
            Get
                ' The name contains Ecc but this is not X1Ecc. A substring match on Ecc would
                ' return both, so code that picks a line's Ecc column has to match the whole name.
                Return Me.dcX1_AltEccVersSaldo
            End Get
        End Property

        Public ReadOnly Property X1DebitoColumn() As DataColumn
            Get
                ' DataView.Sort and RowFilter take strings, not DataColumn objects. Pass the
                ' ColumnName, for example view.Sort = table.X1DebitoColumn.ColumnName & " DESC".
                Return Me.dcX1Debito
            End Get
        End Property

        Public ReadOnly Property X1CredColumn() As DataColumn
            Get
                Return Me.dcX1Cred
            End Get
        End Property

        Public ReadOnly Property X1EccColumn() As DataColumn
            Get
                Return Me.dcX1Ecc
            End Get
        End Property

        ''' <summary>
        ''' Rimb appears on exactly the same 37 lines as Ecc. For each line, the presence of one
        ''' means the other is also there.
        ''' </summary>
        Public ReadOnly Property X1RimbColumn() As DataColumn
            Get
                Return Me.dcX1Rimb
            End Get
        End Property

        Public ReadOnly Property X1CompColumn() As DataColumn
            Get
                Return Me.dcX1Comp
            End Get
        End Property

        Public ReadOnly Property X1MaggCredColumn() As DataColumn
            Get
                Return Me.dcX1MaggCred
            End Get
        End Property

        Public ReadOnly Property X2DebitoColumn() As DataColumn
            Get
                ' Field(Of T) from System.Data.DataSetExtensions returns Nothing for DBNull when T
                ' is a nullable type matching the column's DataType. row.Field(Of
                ' Decimal?)(column) is one such read, but it throws InvalidCastException if
                ' DataType is not Decimal.
                Return Me.dcX2Debito
            End Get
        End Property

        ''' <summary>
        ''' Each getter exposes one column only. Reading X2Cred never touches X2Debito or any other
        ''' column of the line, so combining them is left to the caller.
        ''' </summary>
        Public ReadOnly Property X2CredColumn() As DataColumn
            Get
                Return Me.dcX2Cred
            End Get
        End Property

        Public ReadOnly Property X2EccColumn() As DataColumn
            Get
                Return Me.dcX2Ecc
            End Get
        End Property

        Public ReadOnly Property X2RimbColumn() As DataColumn
            Get
                Return Me.dcX2Rimb
            End Get
        End Property

        Public ReadOnly Property X2CompColumn() As DataColumn
            Get
                Return Me.dcX2Comp
            End Get
        End Property

        Public ReadOnly Property X2MaggCredColumn() As DataColumn
            Get
                Return Me.dcX2MaggCred
            End Get
        End Property

        Public ReadOnly Property X3DebitoColumn() As DataColumn
            Get
                Return Me.dcX3Debito
            End Get
        End Property

        Public ReadOnly Property X3CredColumn() As DataColumn
            Get
                Return Me.dcX3Cred
            End Get
        End Property

        Public ReadOnly Property X3EccColumn() As DataColumn
            Get
                Return Me.dcX3Ecc
            End Get
        End Property

        Public ReadOnly Property X3RimbColumn() As DataColumn
            Get
                Return Me.dcX3Rimb
            End Get
        End Property

        Public ReadOnly Property X3CompColumn() As DataColumn
            Get
                Return Me.dcX3Comp
            End Get
        End Property

        Public ReadOnly Property X3MaggCredColumn() As DataColumn
            Get
                Return Me.dcX3MaggCred
            End Get
        End Property

        Public ReadOnly Property X4DebitoColumn() As DataColumn
            Get
                Return Me.dcX4Debito
            End Get
        End Property

        Public ReadOnly Property X4CredColumn() As DataColumn
            Get
                Return Me.dcX4Cred
            End Get
        End Property

        Public ReadOnly Property X4EccColumn() As DataColumn
            Get
                Return Me.dcX4Ecc
            End Get
        End Property

        Public ReadOnly Property X4RimbColumn() As DataColumn
            Get
                Return Me.dcX4Rimb
            End Get
        End Property

        Public ReadOnly Property X4CompColumn() As DataColumn
            Get
                Return Me.dcX4Comp
            End Get
        End Property

        Public ReadOnly Property X4MaggCredColumn() As DataColumn
            Get
                Return Me.dcX4MaggCred
            End Get
        End Property

        ''' <summary>
        ''' X4_DaLC is the only DaLC column in this table. No other line number has a column
        ''' with this suffix.
        ''' </summary>
        Public ReadOnly Property X4_DaLCColumn() As DataColumn
            Get
                Return Me.dcX4_DaLC
            End Get
        End Property

        Public ReadOnly Property X5DebitoColumn() As DataColumn
            Get
                Return Me.dcX5Debito
            End Get
        End Property

        Public ReadOnly Property X5EccColumn() As DataColumn
            Get
                Return Me.dcX5Ecc
            End Get
        End Property

        Public ReadOnly Property X5RimbColumn() As DataColumn
            Get
                Return Me.dcX5Rimb
            End Get
        End Property

        Public ReadOnly Property X5CompColumn() As DataColumn
            Get
                Return Me.dcX5Comp
            End Get
        End Property

        Public ReadOnly Property X6DebitoColumn() As DataColumn
            Get
                Return Me.dcX6Debito
            End Get
        End Property

        Public ReadOnly Property X6EccColumn() As DataColumn
            Get
                Return Me.dcX6Ecc
            End Get
        End Property

        Public ReadOnly Property X6RimbColumn() As DataColumn
            Get
                Return Me.dcX6Rimb
            End Get
        End Property

        Public ReadOnly Property X6CompColumn() As DataColumn
            Get
                Return Me.dcX6Comp
            End Get
        End Property

        Public ReadOnly Property X7DebitoColumn() As DataColumn
            Get
                Return Me.dcX7Debito
            End Get
        End Property

        Public ReadOnly Property X7EccColumn() As DataColumn
            Get
                Return Me.dcX7Ecc
            End Get
        End Property

        Public ReadOnly Property X7RimbColumn() As DataColumn
            Get
                Return Me.dcX7Rimb
            End Get
        End Property

        Public ReadOnly Property X7CompColumn() As DataColumn
            Get
                Return Me.dcX7Comp
            End Get
        End Property

        Public ReadOnly Property X8DebitoColumn() As DataColumn
            Get
                Return Me.dcX8Debito
            End Get
        End Property

        Public ReadOnly Property X8EccColumn() As DataColumn
            Get
                Return Me.dcX8Ecc
            End Get
        End Property

        Public ReadOnly Property X8RimbColumn() As DataColumn
            Get
                Return Me.dcX8Rimb
            End Get
        End Property

        Public ReadOnly Property X9DebitoColumn() As DataColumn
            Get
                Return Me.dcX9Debito
            End Get
        End Property

        Public ReadOnly Property X9EccColumn() As DataColumn
            Get
                Return Me.dcX9Ecc
            End Get
        End Property

        Public ReadOnly Property X9RimbColumn() As DataColumn
            Get
                Return Me.dcX9Rimb
            End Get
        End Property

        Public ReadOnly Property X10DebitoColumn() As DataColumn
            Get
                Return Me.dcX10Debito
            End Get
        End Property

        Public ReadOnly Property X10EccColumn() As DataColumn
            Get
                Return Me.dcX10Ecc
            End Get
        End Property

        Public ReadOnly Property X10RimbColumn() As DataColumn
            Get
                Return Me.dcX10Rimb
            End Get
        End Property

        Public ReadOnly Property X10CompColumn() As DataColumn
            Get
                Return Me.dcX10Comp
            End Get
        End Property

        Public ReadOnly Property X11DebitoColumn() As DataColumn
            Get
                Return Me.dcX11Debito
            End Get
        End Property

        Public ReadOnly Property X11EccColumn() As DataColumn
            Get
                Return Me.dcX11Ecc
            End Get
        End Property

        Public ReadOnly Property X11RimbColumn() As DataColumn
            Get
                Return Me.dcX11Rimb
            End Get
        End Property

        Public ReadOnly Property X12DebitoColumn() As DataColumn
            Get
                Return Me.dcX12Debito
            End Get
        End Property

        Public ReadOnly Property X12EccColumn() As DataColumn
            Get
                Return Me.dcX12Ecc
            End Get
        End Property

        Public ReadOnly Property X12RimbColumn() As DataColumn
            Get
                Return Me.dcX12Rimb
            End Get
        End Property

        Public ReadOnly Property X12CompColumn() As DataColumn
            Get
                Return Me.dcX12Comp
            End Get
        End Property

        Public ReadOnly Property X13DebitoColumn() As DataColumn
            Get
                Return Me.dcX13Debito
            End Get
        End Property

        Public ReadOnly Property X13EccColumn() As DataColumn
            Get
                Return Me.dcX13Ecc
            End Get
        End Property

        Public ReadOnly Property X13RimbColumn() As DataColumn
            Get
                Return Me.dcX13Rimb
            End Get
        End Property

        Public ReadOnly Property X13CompColumn() As DataColumn
            Get
                Return Me.dcX13Comp
            End Get
        End Property

        Public ReadOnly Property X14DebitoColumn() As DataColumn
            Get
                Return Me.dcX14Debito
            End Get
        End Property

        Public ReadOnly Property X14EccColumn() As DataColumn
            Get
                Return Me.dcX14Ecc
            End Get
        End Property

        Public ReadOnly Property X14RimbColumn() As DataColumn
            Get
                Return Me.dcX14Rimb
            End Get
        End Property

        Public ReadOnly Property X14CompColumn() As DataColumn
            Get
                Return Me.dcX14Comp
            End Get
        End Property

        Public ReadOnly Property X15DebitoColumn() As DataColumn
            Get
                Return Me.dcX15Debito
            End Get
        End Property

        Public ReadOnly Property X15CredColumn() As DataColumn
            Get
                Return Me.dcX15Cred
            End Get
        End Property

        Public ReadOnly Property X15EccColumn() As DataColumn
            Get
                Return Me.dcX15Ecc
            End Get
        End Property

        Public ReadOnly Property X15RimbColumn() As DataColumn
            Get
                Return Me.dcX15Rimb
            End Get
        End Property

        Public ReadOnly Property X15CompColumn() As DataColumn
            Get
                Return Me.dcX15Comp
            End Get
        End Property

        Public ReadOnly Property X15MaggCredColumn() As DataColumn
            Get
                Return Me.dcX15MaggCred
            End Get
        End Property

        Public ReadOnly Property X15_DaRMColumn() As DataColumn
            Get
                Return Me.dcX15_DaRM
            End Get
        End Property

        Public ReadOnly Property X16DebitoColumn() As DataColumn
            Get
                Return Me.dcX16Debito
            End Get
        End Property

        Public ReadOnly Property X16CredColumn() As DataColumn
            Get
                Return Me.dcX16Cred
            End Get
        End Property

        Public ReadOnly Property X16EccColumn() As DataColumn
            Get
                Return Me.dcX16Ecc
            End Get
        End Property

        Public ReadOnly Property X16RimbColumn() As DataColumn
            Get
                Return Me.dcX16Rimb
            End Get
        End Property

        Public ReadOnly Property X16CompColumn() As DataColumn
            Get
                Return Me.dcX16Comp
            End Get
        End Property

        Public ReadOnly Property X16MaggCredColumn() As DataColumn
            Get
                Return Me.dcX16MaggCred
            End Get
        End Property

        Public ReadOnly Property X16_DaRMColumn() As DataColumn
            Get
                Return Me.dcX16_DaRM
            End Get
        End Property

        Public ReadOnly Property X17DebitoColumn() As DataColumn
            Get
                Return Me.dcX17Debito
            End Get
        End Property

        Public ReadOnly Property X17EccColumn() As DataColumn
            Get
                Return Me.dcX17Ecc
            End Get
        End Property

        Public ReadOnly Property X17RimbColumn() As DataColumn
            Get
                Return Me.dcX17Rimb
            End Get
        End Property

        Public ReadOnly Property X17CompColumn() As DataColumn
            Get
                Return Me.dcX17Comp
            End Get
        End Property

        Public ReadOnly Property X18DebitoColumn() As DataColumn
            Get
                Return Me.dcX18Debito
            End Get
        End Property

        Public ReadOnly Property X18CredColumn() As DataColumn
            Get
                Return Me.dcX18Cred
            End Get
        End Property

        Public ReadOnly Property X18EccColumn() As DataColumn
            Get
                Return Me.dcX18Ecc
            End Get
        End Property

        Public ReadOnly Property X18RimbColumn() As DataColumn
            Get
                Return Me.dcX18Rimb
            End Get
        End Property

        Public ReadOnly Property X18CompColumn() As DataColumn
            Get
                Return Me.dcX18Comp
            End Get
        End Property

        Public ReadOnly Property X18_DaRMColumn() As DataColumn
            Get
                Return Me.dcX18_DaRM
            End Get
        End Property

        Public ReadOnly Property X19DebitoColumn() As DataColumn
            Get
                Return Me.dcX19Debito
            End Get
        End Property

        Public ReadOnly Property X19EccColumn() As DataColumn
            Get
                Return Me.dcX19Ecc
            End Get
        End Property

        Public ReadOnly Property X19RimbColumn() As DataColumn
            Get
                Return Me.dcX19Rimb
            End Get
        End Property

        Public ReadOnly Property X20DebitoColumn() As DataColumn
            Get
                Return Me.dcX20Debito
            End Get
        End Property

        Public ReadOnly Property X20CredColumn() As DataColumn
            Get
                Return Me.dcX20Cred
            End Get
        End Property

        Public ReadOnly Property X20EccColumn() As DataColumn
            Get
                Return Me.dcX20Ecc
            End Get
        End Property

        Public ReadOnly Property X20RimbColumn() As DataColumn
            Get
                Return Me.dcX20Rimb
            End Get
        End Property

        Public ReadOnly Property X20CompColumn() As DataColumn
            Get
                Return Me.dcX20Comp
            End Get
        End Property

        Public ReadOnly Property X20MaggCredColumn() As DataColumn
            Get
                Return Me.dcX20MaggCred
            End Get
        End Property

        Public ReadOnly Property X20_DaRTColumn() As DataColumn
            Get
                Return Me.dcX20_DaRT
            End Get
        End Property

        Public ReadOnly Property X21DebitoColumn() As DataColumn
            Get
                Return Me.dcX21Debito
            End Get
        End Property

        Public ReadOnly Property X21CredColumn() As DataColumn
            Get
                Return Me.dcX21Cred
            End Get
        End Property

        Public ReadOnly Property X21EccColumn() As DataColumn
            Get
                Return Me.dcX21Ecc
            End Get
        End Property

        Public ReadOnly Property X21RimbColumn() As DataColumn
            Get
                Return Me.dcX21Rimb
            End Get
        End Property

        Public ReadOnly Property X21CompColumn() As DataColumn
            Get
                Return Me.dcX21Comp
            End Get
        End Property

        Public ReadOnly Property X21_DaRTColumn() As DataColumn
            Get
                Return Me.dcX21_DaRT
            End Get
        End Property

        Public ReadOnly Property X22DebitoColumn() As DataColumn
            Get
                Return Me.dcX22Debito
            End Get
        End Property

        Public ReadOnly Property X22EccColumn() As DataColumn
            Get
                Return Me.dcX22Ecc
            End Get
        End Property

        Public ReadOnly Property X22RimbColumn() As DataColumn
            Get
                Return Me.dcX22Rimb
            End Get
        End Property

        Public ReadOnly Property X25DebitoColumn() As DataColumn
            Get
                Return Me.dcX25Debito
            End Get
        End Property

        Public ReadOnly Property X25CredColumn() As DataColumn
            Get
                Return Me.dcX25Cred
            End Get
        End Property

        Public ReadOnly Property X25EccColumn() As DataColumn
            Get
                Return Me.dcX25Ecc
            End Get
        End Property

        Public ReadOnly Property X25RimbColumn() As DataColumn
            Get
                Return Me.dcX25Rimb
            End Get
        End Property

        Public ReadOnly Property X25CompColumn() As DataColumn
            Get
                Return Me.dcX25Comp
            End Get
        End Property

        Public ReadOnly Property X25MaggCredColumn() As DataColumn
            Get
                Return Me.dcX25MaggCred
            End Get
        End Property

        Public ReadOnly Property X25_DaRWColumn() As DataColumn
            Get
                Return Me.dcX25_DaRW
            End Get
        End Property

        Public ReadOnly Property X26DebitoColumn() As DataColumn
            Get
                Return Me.dcX26Debito
            End Get
        End Property

        Public ReadOnly Property X26CredColumn() As DataColumn
            Get
                Return Me.dcX26Cred
            End Get
        End Property

        Public ReadOnly Property X26EccColumn() As DataColumn
            Get
                Return Me.dcX26Ecc
            End Get
        End Property

        Public ReadOnly Property X26RimbColumn() As DataColumn
            Get
                Return Me.dcX26Rimb
            End Get
        End Property

        Public ReadOnly Property X26CompColumn() As DataColumn
            Get
                Return Me.dcX26Comp
            End Get
        End Property

        Public ReadOnly Property X26MaggCredColumn() As DataColumn
            Get
                Return Me.dcX26MaggCred
            End Get
        End Property

        Public ReadOnly Property X26_DaRWColumn() As DataColumn
            Get
                Return Me.dcX26_DaRW
            End Get
        End Property

        Public ReadOnly Property X27DebitoColumn() As DataColumn
            Get
                Return Me.dcX27Debito
            End Get
        End Property

        Public ReadOnly Property X27CredColumn() As DataColumn
            Get
                Return Me.dcX27Cred
            End Get
        End Property

        Public ReadOnly Property X27EccColumn() As DataColumn
            Get
                Return Me.dcX27Ecc
            End Get
        End Property

        Public ReadOnly Property X27RimbColumn() As DataColumn
            Get
                Return Me.dcX27Rimb
            End Get
        End Property

        Public ReadOnly Property X27CompColumn() As DataColumn
            Get
                Return Me.dcX27Comp
            End Get
        End Property

        Public ReadOnly Property X27_DaRWColumn() As DataColumn
            Get
                Return Me.dcX27_DaRW
            End Get
        End Property

        Public ReadOnly Property X31DebitoColumn() As DataColumn
            Get
                Return Me.dcX31Debito
            End Get
        End Property

        Public ReadOnly Property X31CredColumn() As DataColumn
            Get
                Return Me.dcX31Cred
            End Get
        End Property

        Public ReadOnly Property X31EccColumn() As DataColumn
            Get
                Return Me.dcX31Ecc
            End Get
        End Property

        Public ReadOnly Property X31RimbColumn() As DataColumn
            Get
                Return Me.dcX31Rimb
            End Get
        End Property

        Public ReadOnly Property X31CompColumn() As DataColumn
            Get
                Return Me.dcX31Comp
            End Get
        End Property

        Public ReadOnly Property X31MaggCredColumn() As DataColumn
            Get
                Return Me.dcX31MaggCred
            End Get
        End Property

        Public ReadOnly Property X31_DaLMColumn() As DataColumn
            Get
                Return Me.dcX31_DaLM
            End Get
        End Property

        Public ReadOnly Property X33DebitoColumn() As DataColumn
            Get
                Return Me.dcX33Debito
            End Get
        End Property

        Public ReadOnly Property X33EccColumn() As DataColumn
            Get
                Return Me.dcX33Ecc
            End Get
        End Property

        Public ReadOnly Property X33RimbColumn() As DataColumn
            Get
                Return Me.dcX33Rimb
            End Get
        End Property

        Public ReadOnly Property X33CompColumn() As DataColumn
            Get
                Return Me.dcX33Comp
            End Get
        End Property

        Public ReadOnly Property X34DebitoColumn() As DataColumn
            Get
                Return Me.dcX34Debito
            End Get
        End Property

        Public ReadOnly Property X34EccColumn() As DataColumn
            Get
                Return Me.dcX34Ecc
            End Get
        End Property

        Public ReadOnly Property X34RimbColumn() As DataColumn
            Get
                Return Me.dcX34Rimb
            End Get
        End Property

        Public ReadOnly Property X35DebitoColumn() As DataColumn
            Get
                Return Me.dcX35Debito
            End Get
        End Property

        Public ReadOnly Property X35EccColumn() As DataColumn
            Get
                Return Me.dcX35Ecc
            End Get
        End Property

        Public ReadOnly Property X35RimbColumn() As DataColumn
            Get
                Return Me.dcX35Rimb
            End Get
        End Property

        Public ReadOnly Property X35CompColumn() As DataColumn
            Get
                Return Me.dcX35Comp
            End Get
        End Property

        Public ReadOnly Property X36DebitoColumn() As DataColumn
            Get
                Return Me.dcX36Debito
            End Get
        End Property

        Public ReadOnly Property X36CredColumn() As DataColumn
            Get
                Return Me.dcX36Cred
            End Get
        End Property

        Public ReadOnly Property X36EccColumn() As DataColumn
            Get
                Return Me.dcX36Ecc
            End Get
        End Property

        Public ReadOnly Property X36RimbColumn() As DataColumn
            Get
                Return Me.dcX36Rimb
            End Get
        End Property

        Public ReadOnly Property X36CompColumn() As DataColumn
            Get
                Return Me.dcX36Comp
            End Get
        End Property

        Public ReadOnly Property X36MaggCredColumn() As DataColumn
            Get
                Return Me.dcX36MaggCred
            End Get
        End Property

        Public ReadOnly Property X36_DaRQColumn() As DataColumn
            Get
                Return Me.dcX36_DaRQ
            End Get
        End Property

        Public ReadOnly Property X37DebitoColumn() As DataColumn
            Get
                Return Me.dcX37Debito
            End Get
        End Property

        Public ReadOnly Property X37EccColumn() As DataColumn
            Get
                Return Me.dcX37Ecc
            End Get
        End Property

        Public ReadOnly Property X37RimbColumn() As DataColumn
            Get
                Return Me.dcX37Rimb
            End Get
        End Property

        Public ReadOnly Property X39DebitoColumn() As DataColumn
            Get
                Return Me.dcX39Debito
            End Get
        End Property

        Public ReadOnly Property X39EccColumn() As DataColumn
            Get
                Return Me.dcX39Ecc
            End Get
        End Property

        Public ReadOnly Property X39RimbColumn() As DataColumn
            Get
                Return Me.dcX39Rimb
            End Get
        End Property

        Public ReadOnly Property X40DebitoColumn() As DataColumn
            Get
                Return Me.dcX40Debito
            End Get
        End Property

        Public ReadOnly Property X40EccColumn() As DataColumn
            Get
                Return Me.dcX40Ecc
            End Get
        End Property

        Public ReadOnly Property X40RimbColumn() As DataColumn
            Get
                Return Me.dcX40Rimb
            End Get
        End Property

        Public ReadOnly Property X42CredColumn() As DataColumn
            Get
                Return Me.dcX42Cred
            End Get
        End Property

        Public ReadOnly Property X42CompColumn() As DataColumn
            Get
                Return Me.dcX42Comp
            End Get
        End Property

        Public ReadOnly Property X43DebitoColumn() As DataColumn
            Get
                Return Me.dcX43Debito
            End Get
        End Property

        Public ReadOnly Property X43CredColumn() As DataColumn
            Get
                Return Me.dcX43Cred
            End Get
        End Property

        Public ReadOnly Property X43EccColumn() As DataColumn
            Get
                Return Me.dcX43Ecc
            End Get
        End Property

        Public ReadOnly Property X43RimbColumn() As DataColumn
            Get
                Return Me.dcX43Rimb
            End Get
        End Property

        Public ReadOnly Property X51EccColumn() As DataColumn
            Get
                Return Me.dcX51Ecc
            End Get
        End Property

        Public ReadOnly Property X51ImpColumn() As DataColumn
            Get
                Return Me.dcX51Imp
            End Get
        End Property

        Public ReadOnly Property X51RimbColumn() As DataColumn
            Get
                Return Me.dcX51Rimb
            End Get
        End Property

        Public ReadOnly Property X51CompColumn() As DataColumn
            Get
                Return Me.dcX51Comp
            End Get
        End Property

        Public ReadOnly Property X52TribColumn() As DataColumn
            Get
                Return Me.dcX52Trib
            End Get
        End Property

        Public ReadOnly Property X52EccColumn() As DataColumn
            Get
                Return Me.dcX52Ecc
            End Get
        End Property

        Public ReadOnly Property X52ImpColumn() As DataColumn
            Get
                Return Me.dcX52Imp
            End Get
        End Property

        Public ReadOnly Property X52RimbColumn() As DataColumn
            Get
                Return Me.dcX52Rimb
            End Get
        End Property

        Public ReadOnly Property X52CompColumn() As DataColumn
            Get
                Return Me.dcX52Comp
            End Get
        End Property

        Public ReadOnly Property X53EccColumn() As DataColumn
            Get
                Return Me.dcX53Ecc
            End Get
        End Property

        Public ReadOnly Property X53ImpColumn() As DataColumn
            Get
                Return Me.dcX53Imp
            End Get
        End Property

        Public ReadOnly Property X53RimbColumn() As DataColumn
            Get
                Return Me.dcX53Rimb
            End Get
        End Property

        Public ReadOnly Property X53CompColumn() As DataColumn
            Get
                Return Me.dcX53Comp
            End Get
        End Property

        ''' <summary>
        ''' SezIITotComp and NumRighi_SezII follow the last numbered line but carry no line
        ''' number themselves. Loops over the numbered X columns will not reach them, so they
        ''' must be read by name.
        ''' </summary>
        Public ReadOnly Property SezIITotCompColumn() As DataColumn
            Get
                ' This getter derives nothing from the numbered Comp columns. A row holds here
                ' whatever was last written to the column, unless the column itself has an
                ' Expression.
                Return Me.dcSezIITotComp
            End Get
        End Property

        Public ReadOnly Property NumRighi_SezIIColumn() As DataColumn
            Get
                ' The name has an underscore part but no X prefix. A filter for names starting
                ' with X and containing an underscore leaves it out, just as a filter on X digits
                ' does.
                Return Me.dcNumRighi_SezII
            End Get
        End Property

        ''' <summary>
        ''' This starts a run of eleven columns whose names begin with UtiCre. Only the part
        ''' after UtiCre changes between them. This is one of several name families below:
        ''' TotCre, Sost, Acc20, IvaISA, DirCam and ImpSost. Each family is exposed as separate
        ''' accessors and is not grouped in any collection, so code that needs all members of a
        ''' family has to list them one by one.
        ''' </summary>
        Public ReadOnly Property UtiCreIrpefColumn() As DataColumn
            Get
                ' UtiCreAltri_I is a prefix of UtiCreAltri_III. A StartsWith test for
                ' UtiCreAltri_I therefore matches both, while an exact comparison matches one.
                Return Me.dcUtiCreIrpef
            End Get
        End Property

        Public ReadOnly Property UtiCreCedSeccaColumn() As DataColumn
            Get
                Return Me.dcUtiCreCedSecca
            End Get
        End Property

        ''' <summary>
        ''' UtiCreQuaRM is a prefix of UtiCreQuaRMXVII, the next column. A StartsWith test on the
        ''' shorter name returns both.
        ''' </summary>
        Public ReadOnly Property UtiCreQuaRMColumn() As DataColumn
            Get
                Return Me.dcUtiCreQuaRM
            End Get
        End Property

        Public ReadOnly Property UtiCreQuaRMXVIIColumn() As DataColumn
            Get
                Return Me.dcUtiCreQuaRMXVII
            End Get
        End Property

        Public ReadOnly Property UtiCreIVIEColumn() As DataColumn
            Get
                Return Me.dcUtiCreIVIE
            End Get
        End Property

        Public ReadOnly Property UtiCreIVAFEColumn() As DataColumn
            Get
                Return Me.dcUtiCreIVAFE
            End Get
        End Property

        Public ReadOnly Property UtiCreCriptoColumn() As DataColumn
            Get
                Return Me.dcUtiCreCripto
            End Get
        End Property

        Public ReadOnly Property UtiCreContrMinColumn() As DataColumn
            Get
                Return Me.dcUtiCreContrMin
            End Get
        End Property

        ''' <summary>
        ''' UtiCreQuaRQ is separated from the two QuaRM columns by UtiCreIVIE, UtiCreIVAFE,
        ''' UtiCreCripto and UtiCreContrMin. The Qua members do not sit together.
        ''' </summary>
        Public ReadOnly Property UtiCreQuaRQColumn() As DataColumn
            Get
                Return Me.dcUtiCreQuaRQ
            End Get
        End Property

        Public ReadOnly Property UtiCreAltri_IColumn() As DataColumn
            Get
                Return Me.dcUtiCreAltri_I
            End Get
        End Property

        Public ReadOnly Property UtiCreAltri_IIIColumn() As DataColumn
            Get
                Return Me.dcUtiCreAltri_III
            End Get
        End Property

        ''' <summary>
        ''' ModCompInt follows the eleven UtiCre columns, which run unbroken from UtiCreIrpef to
        ''' UtiCreAltri_III.
        ''' </summary>
        Public ReadOnly Property ModCompIntColumn() As DataColumn
            Get
                Return Me.dcModCompInt
            End Get
        End Property

        ''' <summary>
        ''' Calc_X and Calc_Vers are the only names with the Calc_ prefix. Calc_X sits among the
        ''' opening columns, and this one sits after ModCompInt.
        ''' </summary>
        Public ReadOnly Property Calc_VersColumn() As DataColumn
            Get
                Return Me.dcCalc_Vers
            End Get
        End Property

        ''' <summary>
        ''' TotCreF24_RX, TotCreF24_RR and TotCreF24 are three independent columns. Reading
        ''' TotCreF24 does not read or combine the other two in any way here, because each
        ''' accessor only returns its own column object.
        ''' </summary>
        Public ReadOnly Property TotCreF24_RXColumn() As DataColumn
            Get
                ' TotCreF24 is a prefix of both suffixed names. StartsWith("TotCreF24") returns
                ' three columns, while TotCreRitRiat shares only the TotCre part.
                Return Me.dcTotCreF24_RX
            End Get
        End Property

        Public ReadOnly Property TotCreF24_RRColumn() As DataColumn
            Get
                Return Me.dcTotCreF24_RR
            End Get
        End Property

        ''' <summary>
        ''' Four names begin with TotCre. This one sits between the two suffixed F24 columns and
        ''' TotCreF24 itself.
        ''' </summary>
        Public ReadOnly Property TotCreRitRiatColumn() As DataColumn
            Get
                Return Me.dcTotCreRitRiat
            End Get
        End Property

        Public ReadOnly Property TotCreF24Column() As DataColumn
            Get
                Return Me.dcTotCreF24
            End Get
        End Property

        ''' <summary>
        ''' FlagUtiCre contains UtiCre inside its name. A Contains test for UtiCre returns it along
        ''' with IniUtiCre and the UtiCre run.
        ''' </summary>
        Public ReadOnly Property FlagUtiCreColumn() As DataColumn
            Get
                Return Me.dcFlagUtiCre
            End Get
        End Property

        ''' <summary>
        ''' Irpef is a standalone column. UtiCreIrpef and Acc1Irpef hold their own values, and no
        ''' getter links the three.
        ''' </summary>
        Public ReadOnly Property IrpefColumn() As DataColumn
            Get
                Return Me.dcIrpef
            End Get
        End Property

        Public ReadOnly Property AddRegColumn() As DataColumn
            Get
                Return Me.dcAddReg
            End Get
        End Property

        Public ReadOnly Property AddComColumn() As DataColumn
            Get
                Return Me.dcAddCom
            End Get
        End Property

        ''' <summary>
        ''' AddCom is a prefix of AddComRV17, so a StartsWith test on AddCom matches both. AddReg is
        ''' distinct from either.
        ''' </summary>
        Public ReadOnly Property AddComRV17Column() As DataColumn
            Get
                Return Me.dcAddComRV17
            End Get
        End Property

        Public ReadOnly Property Acc1IrpefColumn() As DataColumn
            Get
                Return Me.dcAcc1Irpef
            End Get
        End Property

        ''' <summary>
        ''' The Sost family does not run in one unbroken block. It is interrupted by other
        ''' columns and picks up again at SostLM46, SostW6 and SostQ29. Its members differ in
        ''' name shape too: SostB11 and SostRC16 take a letter code and a number, while
        ''' SostM_SezIIB and SostQ49_Sal add an underscore part. Searching by the prefix "Sost"
        ''' will also match SostForfCPBTot, and a search for names that start with "Sost" alone
        ''' will miss DataSostQ98.
        ''' </summary>
        Public ReadOnly Property SostB11Column() As DataColumn
            Get
                ' SostRC is a prefix of SostRC16. Picking SostRC by StartsWith also returns
                ' SostRC16, so an exact match is needed.
                Return Me.dcSostB11
            End Get
        End Property

        Public ReadOnly Property SostRCColumn() As DataColumn
            Get
                Return Me.dcSostRC
            End Get
        End Property

        Public ReadOnly Property SostRC16Column() As DataColumn
            Get
                Return Me.dcSostRC16
            End Get
        End Property

        ''' <summary>
        ''' IAccDaVers, IAccRM_IIC and IAccContrMin begin with IAcc, while the five _IAcc columns
        ''' end with it. A search for IAcc anywhere in a name mixes the two groups, eight columns in
        ''' all.
        ''' </summary>
        Public ReadOnly Property IAccDaVersColumn() As DataColumn
            Get
                Return Me.dcIAccDaVers
            End Get
        End Property

        ''' <summary>
        ''' IvsReddMin is a prefix of IvsReddMinCol, the next column, so a prefix match on
        ''' IvsReddMin returns both.
        ''' </summary>
        Public ReadOnly Property IvsReddMinColumn() As DataColumn
            Get
                Return Me.dcIvsReddMin
            End Get
        End Property

        Public ReadOnly Property IvsReddMinColColumn() As DataColumn
            Get
                Return Me.dcIvsReddMinCol
            End Get
        End Property

        ''' <summary>
        ''' SaldIvs and IRatIvs are followed by the same Sald/IRat pattern for IvsC and for Con.
        ''' Each is an independent column, and no getter computes one from another.
        ''' </summary>
        Public ReadOnly Property SaldIvsColumn() As DataColumn
            Get
                Return Me.dcSaldIvs
            End Get
        End Property

        Public ReadOnly Property IRatIvsColumn() As DataColumn
            Get
                Return Me.dcIRatIvs
            End Get
        End Property

        ''' <summary>
        ''' SaldIvs is a prefix of SaldIvsC, and IRatIvs is a prefix of IRatIvsC. An exact name
        ''' match is needed to select the unsuffixed column.
        ''' </summary>
        Public ReadOnly Property SaldIvsCColumn() As DataColumn
            Get
                Return Me.dcSaldIvsC
            End Get
        End Property

        Public ReadOnly Property IRatIvsCColumn() As DataColumn
            Get
                Return Me.dcIRatIvsC
            End Get
        End Property

        Public ReadOnly Property SaldConColumn() As DataColumn
            Get
                Return Me.dcSaldCon
            End Get
        End Property

        Public ReadOnly Property IRatConColumn() As DataColumn
            Get
                Return Me.dcIRatCon
            End Get
        End Property

        ''' <summary>
        ''' ContrLavAutSport is the only column between IRatCon and SostLM46. After it the Sost
        ''' family resumes.
        ''' </summary>
        Public ReadOnly Property ContrLavAutSportColumn() As DataColumn
            Get
                Return Me.dcContrLavAutSport
            End Get
        End Property

        Public ReadOnly Property SostLM46Column() As DataColumn
            Get
                Return Me.dcSostLM46
            End Get
        End Property

        ''' <summary>
        ''' The SostM columns are declared as M31, M32, M33, M62, M82, M91, M37. M37 comes last
        ''' though its number is lower, so sorting them by number does not reproduce the declaration
        ''' order.
        ''' </summary>
        Public ReadOnly Property SostM31Column() As DataColumn
            Get
                Return Me.dcSostM31
            End Get
        End Property

        Public ReadOnly Property SostM32Column() As DataColumn
            Get
                Return Me.dcSostM32
            End Get
        End Property

        Public ReadOnly Property SostM33Column() As DataColumn
            Get
                Return Me.dcSostM33
            End Get
        End Property

        Public ReadOnly Property SostM62Column() As DataColumn
            Get
                Return Me.dcSostM62
            End Get
        End Property

        Public ReadOnly Property SostM82Column() As DataColumn
            Get
                Return Me.dcSostM82
            End Get
        End Property

        Public ReadOnly Property SostM91Column() As DataColumn
            Get
                Return Me.dcSostM91
            End Get
        End Property

        Public ReadOnly Property SostM37Column() As DataColumn
            Get
                Return Me.dcSostM37
            End Get
        End Property

        ''' <summary>
        ''' Three columns carry an _IAcc suffix here: SostM37_IAcc, SostW6_IAcc and SostW7_IAcc,
        ''' plus SostW8_IAcc and SostQ49_IAcc further down. Each one sits next to a column of
        ''' the same name without the suffix. Both members of each pair are separate DataColumn
        ''' objects and can hold different values in the same row.
        ''' </summary>
        Public ReadOnly Property SostM37_IAccColumn() As DataColumn
            Get
                Return Me.dcSostM37_IAcc
            End Get
        End Property

        ''' <summary>
        ''' SostM_SezIIB shares the SostM prefix with the numbered SostM columns. A pattern of SostM
        ''' followed by digits misses it, but a plain SostM prefix includes it.
        ''' </summary>
        Public ReadOnly Property SostM_SezIIBColumn() As DataColumn
            Get
                Return Me.dcSostM_SezIIB
            End Get
        End Property

        ''' <summary>
        ''' SostT64, SostT74 and SostT90 are the only Sost names with T and a number. SostQ5 and
        ''' SostQ14 follow them at once.
        ''' </summary>
        Public ReadOnly Property SostT64Column() As DataColumn
            Get
                Return Me.dcSostT64
            End Get
        End Property

        Public ReadOnly Property SostT74Column() As DataColumn
            Get
                Return Me.dcSostT74
            End Get
        End Property

        Public ReadOnly Property SostT90Column() As DataColumn
            Get
                Return Me.dcSostT90
            End Get
        End Property

        ''' <summary>
        ''' The SostQ names appear in two blocks: Q5 and Q14 here, then Q29, Q49_Sal, Q98 and
        ''' Q49_IAcc later on. Q14 also reappears inside two ImpSost names.
        ''' </summary>
        Public ReadOnly Property SostQ5Column() As DataColumn
            Get
                Return Me.dcSostQ5
            End Get
        End Property

        Public ReadOnly Property SostQ14Column() As DataColumn
            Get
                Return Me.dcSostQ14
            End Get
        End Property

        ''' <summary>
        ''' TR5 also occurs inside ImpSost21_TR5_5, ImpSost22_TR5_4 and ImpSost23_TR5_3. A search
        ''' for TR5 anywhere in a name returns four columns.
        ''' </summary>
        Public ReadOnly Property PlusvTR5Column() As DataColumn
            Get
                Return Me.dcPlusvTR5
            End Get
        End Property

        Public ReadOnly Property IAccRM_IICColumn() As DataColumn
            Get
                Return Me.dcIAccRM_IIC
            End Get
        End Property

        ''' <summary>
        ''' Four names contain CPB: SostCPBCP1, SostCPBCP3, SostCPBTot and SostForfCPBTot. Only the
        ''' first three start with SostCPB, and no CP2 column exists here.
        ''' </summary>
        Public ReadOnly Property SostCPBCP1Column() As DataColumn
            Get
                Return Me.dcSostCPBCP1
            End Get
        End Property

        Public ReadOnly Property SostCPBCP3Column() As DataColumn
            Get
                Return Me.dcSostCPBCP3
            End Get
        End Property

        Public ReadOnly Property SostCPBTotColumn() As DataColumn
            Get
                Return Me.dcSostCPBTot
            End Get
        End Property

        ''' <summary>
        ''' SostCPBTot and SostForfCPBTot both end in CPBTot, so matching on that ending returns two
        ''' separate columns.
        ''' </summary>
        Public ReadOnly Property SostForfCPBTotColumn() As DataColumn
            Get
                Return Me.dcSostForfCPBTot
            End Get
        End Property

        ''' <summary>
        ''' Acc20_RM, Acc20_TR and Acc20 are three separate columns. As with the TotCreF24
        ''' group, the accessor for the unsuffixed name returns only its own column.
        ''' </summary>
        Public ReadOnly Property Acc20_RMColumn() As DataColumn
            Get
                ' Acc20 is a prefix of Acc20_RM and Acc20_TR, so StartsWith returns all three.
                ' Acc1Irpef shares only the Acc letters.
                Return Me.dcAcc20_RM
            End Get
        End Property

        Public ReadOnly Property Acc20_TRColumn() As DataColumn
            Get
                Return Me.dcAcc20_TR
            End Get
        End Property

        Public ReadOnly Property Acc20Column() As DataColumn
            Get
                Return Me.dcAcc20
            End Get
        End Property

        ''' <summary>
        ''' Names starting with Imp include ImpostaM, ImpostaAddM, ImpM35, ImpFrontalieriSviM,
        ''' ImpM63 and ImpGiovaniAgricM, plus the nine ImpSost columns. A prefix of Imp alone
        ''' therefore returns fifteen.
        ''' </summary>
        Public ReadOnly Property ImpostaMColumn() As DataColumn
            Get
                Return Me.dcImpostaM
            End Get
        End Property

        Public ReadOnly Property ImpostaAddMColumn() As DataColumn
            Get
                Return Me.dcImpostaAddM
            End Get
        End Property

        ''' <summary>
        ''' ImpM35 and ImpM63 are not adjacent, because ImpFrontalieriSviM sits between them.
        ''' </summary>
        Public ReadOnly Property ImpM35Column() As DataColumn
            Get
                Return Me.dcImpM35
            End Get
        End Property

        Public ReadOnly Property ImpFrontalieriSviMColumn() As DataColumn
            Get
                Return Me.dcImpFrontalieriSviM
            End Get
        End Property

        Public ReadOnly Property ImpM63Column() As DataColumn
            Get
                Return Me.dcImpM63
            End Get
        End Property

        ''' <summary>
        ''' From SostW6 to SostW8_IAcc, each plain SostW column is followed at once by its _IAcc
        ''' column. That gives three consecutive pairs, for W6, W7 and W8.
        ''' </summary>
        Public ReadOnly Property SostW6Column() As DataColumn
            Get
                Return Me.dcSostW6
            End Get
        End Property

        Public ReadOnly Property SostW6_IAccColumn() As DataColumn
            Get
                Return Me.dcSostW6_IAcc
            End Get
        End Property

        Public ReadOnly Property SostW7Column() As DataColumn
            Get
                Return Me.dcSostW7
            End Get
        End Property

        Public ReadOnly Property SostW7_IAccColumn() As DataColumn
            Get
                Return Me.dcSostW7_IAcc
            End Get
        End Property

        Public ReadOnly Property SostW8Column() As DataColumn
            Get
                Return Me.dcSostW8
            End Get
        End Property

        Public ReadOnly Property SostW8_IAccColumn() As DataColumn
            Get
                Return Me.dcSostW8_IAcc
            End Get
        End Property

        ''' <summary>
        ''' DirCamPrinc, DirCamUniLoc and DirCamTot are three separate columns. The accessor for
        ''' DirCamTot does not depend on the other two.
        ''' </summary>
        Public ReadOnly Property DirCamPrincColumn() As DataColumn
            Get
                ' DirCamPrinc is a prefix of no other name here. DirCam as a prefix returns
                ' exactly three columns.
                Return Me.dcDirCamPrinc
            End Get
        End Property

        Public ReadOnly Property DirCamUniLocColumn() As DataColumn
            Get
                Return Me.dcDirCamUniLoc
            End Get
        End Property

        Public ReadOnly Property DirCamTotColumn() As DataColumn
            Get
                Return Me.dcDirCamTot
            End Get
        End Property

        ''' <summary>
        ''' IvaISAE, IvaISAF, IvaISAG and IvaISA are four separate columns. IvaISA is its own
        ''' column and not a shortcut to any of the lettered ones.
        ''' </summary>
        Public ReadOnly Property IvaISAEColumn() As DataColumn
            Get
                ' IvaISA is a prefix of IvaISAE, IvaISAF and IvaISAG. StartsWith("IvaISA") returns
                ' all four, and only an exact match selects IvaISA.
                Return Me.dcIvaISAE
            End Get
        End Property

        Public ReadOnly Property IvaISAFColumn() As DataColumn
            Get
                Return Me.dcIvaISAF
            End Get
        End Property

        Public ReadOnly Property IvaISAGColumn() As DataColumn
            Get
                Return Me.dcIvaISAG
            End Get
        End Property

        Public ReadOnly Property IvaISAColumn() As DataColumn
            Get
                Return Me.dcIvaISA
            End Get
        End Property

        ''' <summary>
        ''' SostQ29 reopens the Sost family after IvaISA. SostQ49_Sal and SostQ49_IAcc share the
        ''' SostQ49 stem but are split by SostQ98 and DataSostQ98.
        ''' </summary>
        Public ReadOnly Property SostQ29Column() As DataColumn
            Get
                Return Me.dcSostQ29
            End Get
        End Property

        Public ReadOnly Property SostQ49_SalColumn() As DataColumn
            Get
                Return Me.dcSostQ49_Sal
            End Get
        End Property

        ''' <summary>
        ''' DataSostQ98 contains this whole name, so a Contains test on SostQ98 returns both
        ''' columns.
        ''' </summary>
        Public ReadOnly Property SostQ98Column() As DataColumn
            Get
                Return Me.dcSostQ98
            End Get
        End Property

        ''' <summary>
        ''' The only accessor here whose name starts with Data. It sits between SostQ98 and
        ''' SostQ49_IAcc, so a search by the Sost prefix will not find it.
        ''' </summary>
        Public ReadOnly Property DataSostQ98Column() As DataColumn
            Get
                ' Reading row(table.DataSostQ98Column, DataRowVersion.Original) on an Added row
                ' throws VersionNotFoundException, since such a row has no original version. Check
                ' row.HasVersion first.
                Return Me.dcDataSostQ98
            End Get
        End Property

        Public ReadOnly Property SostQ49_IAccColumn() As DataColumn
            Get
                Return Me.dcSostQ49_IAcc
            End Get
        End Property

        ''' <summary>
        ''' IAccContrMin and UtiCreContrMin share the ContrMin ending but are separate columns.
        ''' </summary>
        Public ReadOnly Property IAccContrMinColumn() As DataColumn
            Get
                Return Me.dcIAccContrMin
            End Get
        End Property

        ''' <summary>
        ''' ImpGiovaniAgricM is the last column outside the ImpSost family. Every accessor after it
        ''' belongs to that family, nine in all.
        ''' </summary>
        Public ReadOnly Property ImpGiovaniAgricMColumn() As DataColumn
            Get
                Return Me.dcImpGiovaniAgricM
            End Get
        End Property

        ''' <summary>
        ''' The ImpSost columns follow one name shape: ImpSost, a two-digit group, an
        ''' underscore, a letter-and-number code, an underscore and a final digit. For example,
        ''' ImpSost23_Q93_5 is group 23, code Q93, digit 5. Groups 21 and 22 each have a Q14 and
        ''' a TR5 column, and group 23 has one TR5, two Q92 and two Q93 columns. Not every
        ''' combination of group, code and digit exists, so names built from the pattern must be
        ''' checked against this list.
        ''' </summary>
        Public ReadOnly Property ImpSost21_Q14_5Column() As DataColumn
            Get
                ' Parsing the final digit from each ImpSost name in declaration order gives 5, 5,
                ' 4, 4, 3, 3, 5, 3, 5. Group 21 uses only 5 and group 22 only 4, while group 23
                ' mixes 3 and 5.
                Return Me.dcImpSost21_Q14_5
            End Get
        End Property

        Public ReadOnly Property ImpSost21_TR5_5Column() As DataColumn
            Get
                Return Me.dcImpSost21_TR5_5
            End Get
        End Property

        ''' <summary>
        ''' Splitting ImpSost22_Q14_4 on underscores gives ImpSost22, Q14 and 4. The group number
        ''' must be taken from the last two characters of the first part.
        ''' </summary>
        Public ReadOnly Property ImpSost22_Q14_4Column() As DataColumn
            Get
                Return Me.dcImpSost22_Q14_4
            End Get
        End Property

        Public ReadOnly Property ImpSost22_TR5_4Column() As DataColumn
            Get
                Return Me.dcImpSost22_TR5_4
            End Get
        End Property

        ''' <summary>
        ''' Group 23 declares TR5 before Q92 and Q93, while groups 21 and 22 put Q14 before TR5. The
        ''' code order within a group is not the same across groups.
        ''' </summary>
        Public ReadOnly Property ImpSost23_TR5_3Column() As DataColumn
            Get
                Return Me.dcImpSost23_TR5_3
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q92_3Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q92_3
            End Get
        End Property

        ''' <summary>
        ''' Q92 and Q93 each appear twice in group 23, with digits 3 and 5. TR5 in group 23 has only
        ''' the 3 form, so no ImpSost23_TR5_5 accessor exists.
        ''' </summary>
        Public ReadOnly Property ImpSost23_Q92_5Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q92_5
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q93_3Column() As DataColumn
            Get
                Return Me.dcImpSost23_Q93_3
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q93_5Column() As DataColumn
            Get
                ' This is the last accessor in the table. Nothing here generates accessors, so
                ' each further column needs its own field and a getter written in this same form.
                Return Me.dcImpSost23_Q93_5
            End Get
        End Property

    End Class

End Class
