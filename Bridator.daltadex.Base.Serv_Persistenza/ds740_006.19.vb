' Extends the typed dataset ds740_006 with a row class whose properties give typed read and write
' access to the columns of one record. Every getter hands the row's raw cell value, Me(column),
' and the column's name to a conversion helper inherited from DataRowBase. Every setter passes the
' new value, the cell and the name to the inherited SetField, so conversion and storage rules live
' in the base class and not here. Columns are looked up through the row's dt740_006 table
' reference on each access, so a row works only while that reference points at a table that has
' these columns. Long and Decimal columns come in pairs: a read-write property that passes False
' as the helper's last argument, and a read-only overload that lets the caller choose that flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase

    Partial Public Class _740_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Paired with the read-only TotRicNoTas(bolNegative) below. VB overload resolution picks
        ''' this form when no argument is given, and it is the only one that can be assigned,
        ''' because the overload has no setter.
        ''' </summary>
        Public Property TotRicNoTas() As Long
            Get
                ' Reading here gives the same result as TotRicNoTas(False). Whatever the cell
                ' holds, DBNull included, becomes a Long inside GetFieldlong rather than in this
                ' class.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.TotRicNoTasColumn), Me.dt740_006.TotRicNoTasColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column name travels with the value so SetField knows which field it is
                ' storing. The property itself makes no range or sign check before the value is
                ' written.
                MyBase.SetField(Me(Me.dt740_006.TotRicNoTasColumn), value, Me.dt740_006.TotRicNoTasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as the property above, and only the third argument differs. A caller
        ''' that wants the bolNegative behaviour of GetFieldlong reads through this overload, for
        ''' example row.TotRicNoTas(True).
        ''' </summary>
        Public ReadOnly Property TotRicNoTas(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.TotRicNoTasColumn), Me.dt740_006.TotRicNoTasColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the row's only Decimal column. It follows the same read-write plus read-only
        ''' overload pattern but goes through GetFieldDec, so fractional values reach the caller
        ''' rather than being turned into a whole number here.
        ''' </summary>
        Public Property RappDed() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_006.RappDedColumn), Me.dt740_006.RappDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' value is passed as a Decimal, so SetField receives the full fractional value,
                ' for example 0.75. Any rounding to the column's storage type happens in SetField
                ' or the DataTable, not in this setter.
                MyBase.SetField(Me(Me.dt740_006.RappDedColumn), value, Me.dt740_006.RappDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RappDed(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is passed unchanged to GetFieldDec, as the Long overloads do with
                ' GetFieldlong.
                Return MyBase.GetFieldDec(Me(Me.dt740_006.RappDedColumn), Me.dt740_006.RappDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotOnPasDed and TotOnPasInd below are separate columns with identical accessor shapes.
        ''' Assigning one leaves the other untouched, and this class does not keep them in step.
        ''' </summary>
        Public Property TotOnPasDed() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.TotOnPasDedColumn), Me.dt740_006.TotOnPasDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.TotOnPasDedColumn), value, Me.dt740_006.TotOnPasDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOnPasDed(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the TotOnPasDed cell with the caller's flag; the value is not cached
                ' between reads.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.TotOnPasDedColumn), Me.dt740_006.TotOnPasDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotOnPasInd() As Long
            Get
                ' Each read goes back to the cell, so a value assigned through the setter is seen
                ' on the next get.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.TotOnPasIndColumn), Me.dt740_006.TotOnPasIndColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.TotOnPasIndColumn), value, Me.dt740_006.TotOnPasIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOnPasInd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.TotOnPasIndColumn), Me.dt740_006.TotOnPasIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns such as this one use GetFieldShort, which takes no bolNegative argument.
        ''' For that reason there is no read-only overload, and both reading and writing go through
        ''' this single property.
        ''' </summary>
        Public Property FlagCod03() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.FlagCod03Column), Me.dt740_006.FlagCod03Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Assigning a wider integer type here narrows it to Short. If the value falls
                ' outside -32768 to 32767, VB raises an OverflowException before SetField is
                ' reached.
                MyBase.SetField(Me(Me.dt740_006.FlagCod03Column), value, Me.dt740_006.FlagCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RipToQ29, RipToQ30 and RipToQ31 repeat the Long pattern one column at a time. Each reads
        ''' only its own column, and this class never adds the three together or checks them against
        ''' each other.
        ''' </summary>
        Public Property RipToQ29() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RipToQ29Column), Me.dt740_006.RipToQ29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.RipToQ29Column), value, Me.dt740_006.RipToQ29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipToQ29(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as RipToQ29 above, with the bolNegative flag chosen by the caller.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RipToQ29Column), Me.dt740_006.RipToQ29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RipToQ30() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RipToQ30Column), Me.dt740_006.RipToQ30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.RipToQ30Column), value, Me.dt740_006.RipToQ30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipToQ30(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload for RipToQ30 that forwards the caller's flag to GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RipToQ30Column), Me.dt740_006.RipToQ30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RipToQ31() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RipToQ31Column), Me.dt740_006.RipToQ31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.RipToQ31Column), value, Me.dt740_006.RipToQ31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipToQ31(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload for RipToQ31 that forwards the caller's flag to GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RipToQ31Column), Me.dt740_006.RipToQ31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A flag column read as Short. The class does not limit which numbers may be stored, so
        ''' any meaning of particular values rests with callers or the base helpers.
        ''' </summary>
        Public Property FlagExArt118e123() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.FlagExArt118e123Column), Me.dt740_006.FlagExArt118e123Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_006.FlagExArt118e123Column), value, Me.dt740_006.FlagExArt118e123Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another Short flag. Reads and writes go straight through the base helpers with no
        ''' validation in between.
        ''' </summary>
        Public Property FlagArt96() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.FlagArt96Column), Me.dt740_006.FlagArt96Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_006.FlagArt96Column), value, Me.dt740_006.FlagArt96Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FabbStrumNum_c1 and FabbStrumNum_c3 are separate Short columns, each read and written on
        ''' its own.
        ''' </summary>
        Public Property FabbStrumNum_c1() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.FabbStrumNum_c1Column), Me.dt740_006.FabbStrumNum_c1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_006.FabbStrumNum_c1Column), value, Me.dt740_006.FabbStrumNum_c1Column.ColumnName)
            End Set
        End Property

        Public Property FabbStrumNum_c3() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.FabbStrumNum_c3Column), Me.dt740_006.FabbStrumNum_c3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_006.FabbStrumNum_c3Column), value, Me.dt740_006.FabbStrumNum_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AltriFabbNum_c1 and AltriFabbNum_c3 follow the same shape as the FabbStrumNum pair. They
        ''' are independent Short columns.
        ''' </summary>
        Public Property AltriFabbNum_c1() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.AltriFabbNum_c1Column), Me.dt740_006.AltriFabbNum_c1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_006.AltriFabbNum_c1Column), value, Me.dt740_006.AltriFabbNum_c1Column.ColumnName)
            End Set
        End Property

        Public Property AltriFabbNum_c3() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.AltriFabbNum_c3Column), Me.dt740_006.AltriFabbNum_c3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_006.AltriFabbNum_c3Column), value, Me.dt740_006.AltriFabbNum_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatCessAtt is stored as a String, so this class does no date parsing or validation.
        ''' Converting the cell, DBNull included, into a String is left to GetFieldString.
        ''' </summary>
        Public Property DatCessAtt() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.DatCessAttColumn), Me.dt740_006.DatCessAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_006.DatCessAttColumn), value, Me.dt740_006.DatCessAttColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column with the usual read-write property plus a read-only bolNegative overload
        ''' below.
        ''' </summary>
        Public Property F49DiCui() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.F49DiCuiColumn), Me.dt740_006.F49DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.F49DiCuiColumn), value, Me.dt740_006.F49DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F49DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.F49DiCuiColumn), Me.dt740_006.F49DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text column that sits next to the Long F49DiCui. The two are stored in separate columns,
        ''' and nothing here keeps them consistent.
        ''' </summary>
        Public Property F49Bar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.F49BarColumn), Me.dt740_006.F49BarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_006.F49BarColumn), value, Me.dt740_006.F49BarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F52c5Man and F52c5 below are two separate Long columns. Setting one does not update the
        ''' other, so any relation between them must be kept by the caller.
        ''' </summary>
        Public Property F52c5Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.F52c5ManColumn), Me.dt740_006.F52c5ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.F52c5ManColumn), value, Me.dt740_006.F52c5ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F52c5Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.F52c5ManColumn), Me.dt740_006.F52c5ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes F52c5Column only. The F52c5Man value above plays no part in this
        ''' getter.
        ''' </summary>
        Public Property F52c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.F52c5Column), Me.dt740_006.F52c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.F52c5Column), value, Me.dt740_006.F52c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F52c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.F52c5Column), Me.dt740_006.F52c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column with a single read-write property and no bolNegative overload, like the
        ''' other Short fields.
        ''' </summary>
        Public Property NumModImpFam() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.NumModImpFamColumn), Me.dt740_006.NumModImpFamColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_006.NumModImpFamColumn), value, Me.dt740_006.NumModImpFamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short flag read through GetFieldShort. Assignment stores the given number unchanged
        ''' apart from SetField's own handling.
        ''' </summary>
        Public Property RitNoUtil_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.RitNoUtil_FlagColumn), Me.dt740_006.RitNoUtil_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_006.RitNoUtil_FlagColumn), value, Me.dt740_006.RitNoUtil_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column following the paired pattern. The overload below passes the caller's flag
        ''' instead of False.
        ''' </summary>
        Public Property PerdNoCompIlliImpr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.PerdNoCompIlliImprColumn), Me.dt740_006.PerdNoCompIlliImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.PerdNoCompIlliImprColumn), value, Me.dt740_006.PerdNoCompIlliImprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoCompIlliImpr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.PerdNoCompIlliImprColumn), Me.dt740_006.PerdNoCompIlliImprColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The IAS columns come in _c1/_c2 pairs per group (IASImmobili, IASAttiImmat). Each member
        ''' of a pair is an independent Long column with its own read-write property and bolNegative
        ''' overload.
        ''' </summary>
        Public Property IASImmobili_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASImmobili_c1Column), Me.dt740_006.IASImmobili_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.IASImmobili_c1Column), value, Me.dt740_006.IASImmobili_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASImmobili_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASImmobili_c1Column), Me.dt740_006.IASImmobili_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASImmobili_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASImmobili_c2Column), Me.dt740_006.IASImmobili_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.IASImmobili_c2Column), value, Me.dt740_006.IASImmobili_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASImmobili_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASImmobili_c2Column), Me.dt740_006.IASImmobili_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IASAttiImmat_c1 and IASAttiImmat_c2 mirror the IASImmobili pair, each bound to its own
        ''' column object on dt740_006.
        ''' </summary>
        Public Property IASAttiImmat_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASAttiImmat_c1Column), Me.dt740_006.IASAttiImmat_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.IASAttiImmat_c1Column), value, Me.dt740_006.IASAttiImmat_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAttiImmat_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASAttiImmat_c1Column), Me.dt740_006.IASAttiImmat_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASAttiImmat_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASAttiImmat_c2Column), Me.dt740_006.IASAttiImmat_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_006.IASAttiImmat_c2Column), value, Me.dt740_006.IASAttiImmat_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAttiImmat_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASAttiImmat_c2Column), Me.dt740_006.IASAttiImmat_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other Long columns in this row, IASAltreAtt_c1 has only the read-write form.
        ''' Reads through it always pass False to GetFieldlong.
        ''' </summary>
        Public Property IASAltreAtt_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.IASAltreAtt_c1Column), Me.dt740_006.IASAltreAtt_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes go through SetField with the column name, as in every other setter of
                ' this row.
                MyBase.SetField(Me(Me.dt740_006.IASAltreAtt_c1Column), value, Me.dt740_006.IASAltreAtt_c1Column.ColumnName)
            End Set
        End Property

    End Class

End Class
