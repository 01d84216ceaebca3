' Exposes the figures of a _740_006Row as typed Long properties, each reading or writing one
' column of the dt740_006 table through the DataRowBase helpers GetFieldlong and SetField. Most
' figures come as a pair of same-named properties: a read-write one whose getter always passes
' False as GetFieldlong's last argument, and a ReadOnly overload that forwards a caller-supplied
' Boolean in that slot. So for any pair, X and X(False) make the identical call and return the
' same value. Every accessor hands the base class both the cell, fetched via MyBase.Item with the
' column object, and that column's ColumnName.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase

Partial Public Class _740_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' CapSociale_c3 is declared here only in its ReadOnly Boolean form, so this accessor can
        ''' read its cell with a chosen flag but cannot assign it.
        ''' </summary>
        Public ReadOnly Property CapSociale_c3(bolNegative As Boolean) As Long
            Get
                ' The column object picks the cell through the Item indexer while its ColumnName
                ' travels separately; both must name the same column, or the value read and the
                ' name reported would disagree.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.CapSociale_c3Column), dt740_006.CapSociale_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' With no argument, VB binds this read-write form rather than the Boolean overload, and an
        ''' assignment such as row.CapSociale_c4 = 500 can only bind here because the overload has
        ''' no setter.
        ''' </summary>
        Public Property CapSociale_c4() As Long
            Get
                ' The literal False fixes the third argument, so row.CapSociale_c4 and
                ' row.CapSociale_c4(False) make the identical GetFieldlong call and return the
                ' same Long.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.CapSociale_c4Column), dt740_006.CapSociale_c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' SetField receives the cell's current content through Item, then the new Long,
                ' then the column name, in that order; what it does with them is decided in
                ' DataRowBase.
                MyBase.SetField(MyBase.Item(dt740_006.CapSociale_c4Column), value, dt740_006.CapSociale_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean is the only difference from the read-write getter: row.CapSociale_c4(True)
        ''' passes True where the plain property passes False, with no other processing here.
        ''' </summary>
        Public ReadOnly Property CapSociale_c4(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.CapSociale_c4Column), dt740_006.CapSociale_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Riserve_c1 and Riserve_c2 read separate columns; when editing either pair, keep every
        ''' accessor on its own Column field so the c1 and c2 values never cross.
        ''' </summary>
        Public Property Riserve_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Riserve_c1Column), dt740_006.Riserve_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter and both getters of Riserve_c1 share one column, so a value written
                ' here is the cell either getter then hands to GetFieldlong.
                MyBase.SetField(MyBase.Item(dt740_006.Riserve_c1Column), value, dt740_006.Riserve_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Being ReadOnly, this overload cannot be the target of an assignment;
        ''' row.Riserve_c1(True) = 0 does not compile, and writes must go through the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property Riserve_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Riserve_c1Column), dt740_006.Riserve_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Riserve_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Riserve_c2Column), dt740_006.Riserve_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' With Option Strict Off, callers may assign fractional numbers here: a Double
                ' such as 2.5 is converted to Long by VB before SetField runs, using banker's
                ' rounding, so it becomes 2, while 3.5 becomes 4.
                MyBase.SetField(MyBase.Item(dt740_006.Riserve_c2Column), value, dt740_006.Riserve_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Riserve_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Riserve_c2Column), dt740_006.Riserve_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtiliEsPrec_c1 follows the same three-accessor pattern; renaming its column in dt740_006
        ''' means updating the Column reference in all three.
        ''' </summary>
        Public Property UtiliEsPrec_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.UtiliEsPrec_c1Column), dt740_006.UtiliEsPrec_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.UtiliEsPrec_c1Column), value, dt740_006.UtiliEsPrec_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False gives the same result as the plain UtiliEsPrec_c1 getter; any other
        ''' handling for True lives in GetFieldlong.
        ''' </summary>
        Public ReadOnly Property UtiliEsPrec_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.UtiliEsPrec_c1Column), dt740_006.UtiliEsPrec_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiliEsPrec_c2() As Long
            Get
                ' Like every parameterless getter in this class, this one never varies the flag,
                ' so callers needing the other setting must use the overload.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.UtiliEsPrec_c2Column), dt740_006.UtiliEsPrec_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.UtiliEsPrec_c2Column), value, dt740_006.UtiliEsPrec_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiliEsPrec_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.UtiliEsPrec_c2Column), dt740_006.UtiliEsPrec_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtiliEs_c1 and UtiliEs_c2 are a separate pair from UtiliEsPrec_c1 and UtiliEsPrec_c2
        ''' despite the shared prefix; picking the wrong one by name reads or writes a different
        ''' cell.
        ''' </summary>
        Public Property UtiliEs_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.UtiliEs_c1Column), dt740_006.UtiliEs_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.UtiliEs_c1Column), value, dt740_006.UtiliEs_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiliEs_c1(bolNegative As Boolean) As Long
            Get
                ' The result comes straight from GetFieldlong; nothing here clamps, negates or
                ' validates it.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.UtiliEs_c1Column), dt740_006.UtiliEs_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiliEs_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.UtiliEs_c2Column), dt740_006.UtiliEs_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Nothing is checked before the write, so a zero or negative Long reaches SetField
                ' unchanged; any range rule must be enforced in DataRowBase or by the caller.
                MyBase.SetField(MyBase.Item(dt740_006.UtiliEs_c2Column), value, dt740_006.UtiliEs_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiliEs_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.UtiliEs_c2Column), dt740_006.UtiliEs_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FinObblig_c1 and FinObblig_c2 again pair a read-write property with a Boolean overload,
        ''' each over its own column.
        ''' </summary>
        Public Property FinObblig_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.FinObblig_c1Column), dt740_006.FinObblig_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.FinObblig_c1Column), value, dt740_006.FinObblig_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FinObblig_c1(bolNegative As Boolean) As Long
            Get
                ' Both FinObblig_c1 forms share one name, so VB tells them apart by argument
                ' count: zero arguments bind the read-write form, one Boolean binds this one.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.FinObblig_c1Column), dt740_006.FinObblig_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FinObblig_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.FinObblig_c2Column), dt740_006.FinObblig_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Passing ColumnName alongside the value gives DataRowBase the field's name for
                ' this write as well as the cell content.
                MyBase.SetField(MyBase.Item(dt740_006.FinObblig_c2Column), value, dt740_006.FinObblig_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FinObblig_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.FinObblig_c2Column), dt740_006.FinObblig_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Banche_c1 and Banche_c2 map to two distinct columns handled exactly like the other
        ''' pairs; only the Column field differs between them.
        ''' </summary>
        Public Property Banche_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Banche_c1Column), dt740_006.Banche_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.Banche_c1Column), value, dt740_006.Banche_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Banche_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Banche_c1Column), dt740_006.Banche_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' What Banche_c2 returns before any assignment depends on how GetFieldlong treats the
        ''' unset cell, not on code in this property.
        ''' </summary>
        Public Property Banche_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Banche_c2Column), dt740_006.Banche_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.Banche_c2Column), value, dt740_006.Banche_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Banche_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Banche_c2Column), dt740_006.Banche_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltrePass_c1's getter, setter and overload all use AltrePass_c1Column; keeping the three
        ''' in step is the one invariant this wrapper has.
        ''' </summary>
        Public Property AltrePass_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.AltrePass_c1Column), dt740_006.AltrePass_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.AltrePass_c1Column), value, dt740_006.AltrePass_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltrePass_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.AltrePass_c1Column), dt740_006.AltrePass_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltrePass_c2 is independent of AltrePass_c1; setting one leaves the other's cell
        ''' untouched, since each writes through its own column.
        ''' </summary>
        Public Property AltrePass_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.AltrePass_c2Column), dt740_006.AltrePass_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.AltrePass_c2Column), value, dt740_006.AltrePass_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltrePass_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.AltrePass_c2Column), dt740_006.AltrePass_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpDiff_c1 and ImpDiff_c2 repeat the read-write plus ReadOnly pattern, the read-write
        ''' getter being the overload with the flag fixed at False.
        ''' </summary>
        Public Property ImpDiff_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.ImpDiff_c1Column), dt740_006.ImpDiff_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.ImpDiff_c1Column), value, dt740_006.ImpDiff_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpDiff_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.ImpDiff_c1Column), dt740_006.ImpDiff_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpDiff_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.ImpDiff_c2Column), dt740_006.ImpDiff_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.ImpDiff_c2Column), value, dt740_006.ImpDiff_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpDiff_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.ImpDiff_c2Column), dt740_006.ImpDiff_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fondi runs from c1 to c4, one column each; the four are not summed or cross-checked
        ''' here, so any total must be computed by the caller.
        ''' </summary>
        Public Property Fondi_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Fondi_c1Column), dt740_006.Fondi_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.Fondi_c1Column), value, dt740_006.Fondi_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Fondi_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Fondi_c1Column), dt740_006.Fondi_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Fondi_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Fondi_c2Column), dt740_006.Fondi_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.Fondi_c2Column), value, dt740_006.Fondi_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Fondi_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Fondi_c2Column), dt740_006.Fondi_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fondi_c3 has its own column in the series; reading it never touches Fondi_c1, Fondi_c2
        ''' or Fondi_c4.
        ''' </summary>
        Public Property Fondi_c3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Fondi_c3Column), dt740_006.Fondi_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.Fondi_c3Column), value, dt740_006.Fondi_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Fondi_c3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Fondi_c3Column), dt740_006.Fondi_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with its siblings, a value set on Fondi_c4 is read back by both Fondi_c4 forms from
        ''' the same cell.
        ''' </summary>
        Public Property Fondi_c4() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Fondi_c4Column), dt740_006.Fondi_c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.Fondi_c4Column), value, dt740_006.Fondi_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Fondi_c4(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Fondi_c4Column), dt740_006.Fondi_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Debiti_c1 and Debiti_c2 are handled like the other c1/c2 pairs, each over its own
        ''' column.
        ''' </summary>
        Public Property Debiti_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Debiti_c1Column), dt740_006.Debiti_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.Debiti_c1Column), value, dt740_006.Debiti_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Debiti_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Debiti_c1Column), dt740_006.Debiti_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Debiti_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Debiti_c2Column), dt740_006.Debiti_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_006.Debiti_c2Column), value, dt740_006.Debiti_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Debiti_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Debiti_c2Column), dt740_006.Debiti_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Finanz_c1 comes with its usual Boolean overload below and follows the same rules as the
        ''' other figures.
        ''' </summary>
        Public Property Finanz_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Finanz_c1Column), dt740_006.Finanz_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Assigning here changes what both Finanz_c1 forms afterwards read, since they
                ' share the same column.
                MyBase.SetField(MyBase.Item(dt740_006.Finanz_c1Column), value, dt740_006.Finanz_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded untouched, just as in every other Boolean overload in this class.
        ''' </summary>
        Public ReadOnly Property Finanz_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_006.Finanz_c1Column), dt740_006.Finanz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
