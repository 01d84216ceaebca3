Option Strict Off

Partial Public Class ds740_696
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_696Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The Short fields (this one, CalcP9 and CalcP10) are read with GetFieldShort. That helper
        ''' takes no sign flag, so these properties have no read-only overload.
        ''' </summary>
        Public Property P8_NumIns() As Short
            Get
                ' Me.Item passes the helper only the cell value, not the column, so the column
                ' name goes as a separate argument. On a deleted row, DataRow.Item throws
                ' DeletedRowInaccessibleException before the helper runs.
                Return GetFieldShort(Me.Item(Me.dt740_696.P8_NumInsColumn), Me.dt740_696.P8_NumInsColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' With Option Strict Off, any value reaches SetField without a compile-time type
                ' check. A property type that no longer matches its column will only fail at run
                ' time.
                SetField(Me.Item(Me.dt740_696.P8_NumInsColumn), Value, Me.dt740_696.P8_NumInsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' P9RK, P10Calc and P10Det are Long and are read through GetFieldlong. If either the
        ''' column type or the property type changes, change the other to match.
        ''' </summary>
        Public Property P9RK() As Long
            Get
                ' This getter is the flagged overload below called with False. Both must keep
                ' naming the same column, or a plain read and a flagged read will return different
                ' fields.
                Return GetFieldlong(Me.Item(Me.dt740_696.P9RKColumn), Me.dt740_696.P9RKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag, so the negative-value flag affects only reads, and a
                ' negative Long goes to SetField as given. Every setter here passes SetField the
                ' same three arguments in the same order: the current cell value, the new value
                ' and the column name.
                SetField(Me.Item(Me.dt740_696.P9RKColumn), Value, Me.dt740_696.P9RKColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes to GetFieldlong unchanged. This overload has no setter, so the column can
        ''' only be written through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property P9RK(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload passes the same arguments as the plain P9RK getter except the
                ' flag. So P9RK(False) and P9RK always return the same value, and only P9RK(True)
                ' can differ, in whatever way GetFieldlong decides.
                Return GetFieldlong(Me.Item(Me.dt740_696.P9RKColumn), Me.dt740_696.P9RKColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CalcP9 has no parameterized overload, so a caller cannot ask for a flagged read of it.
        ''' It is a Short column separate from P9RK, and nothing here keeps the two in step.
        ''' </summary>
        Public Property CalcP9() As Short
            Get
                ' DataRow.Item with a DataColumn argument throws ArgumentException when that
                ' column belongs to a different table. So dt740_696 must be the table that owns
                ' this row, or every accessor in this class fails on its first read or write.
                Return GetFieldShort(Me.Item(Me.dt740_696.CalcP9Column), Me.dt740_696.CalcP9Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Short runs from -32768 to 32767. A caller holding an Integer such as 40000 must
                ' convert it to Short before this setter runs, and that conversion throws
                ' OverflowException, so the value never reaches SetField.
                SetField(Me.Item(Me.dt740_696.CalcP9Column), Value, Me.dt740_696.CalcP9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal amounts follow the same pattern through GetFieldDec. The read/write property
        ''' reads with False, and the read-only overload passes on the caller's flag.
        ''' </summary>
        Public Property P9IntPagati() As Decimal
            Get
                ' A null cell comes back from Me.Item as DBNull.Value. What a null amount reads as
                ' is therefore decided inside GetFieldDec, not in this getter.
                Return GetFieldDec(Me.Item(Me.dt740_696.P9IntPagatiColumn), Me.dt740_696.P9IntPagatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P9IntPagatiColumn), Value, Me.dt740_696.P9IntPagatiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic resolves P9IntPagati with one Boolean argument to this overload, and with
        ''' no argument to the read-write property. Because this overload has no setter, it can
        ''' never be the target of an assignment.
        ''' </summary>
        Public ReadOnly Property P9IntPagati(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Suppose the stored amount is -120.50. P9IntPagati and P9IntPagati(False) pass
                ' identical arguments to GetFieldDec and read the same result. P9IntPagati(True)
                ' is the only call that can return something else.
                Return GetFieldDec(Me.Item(Me.dt740_696.P9IntPagatiColumn), Me.dt740_696.P9IntPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P9CapMuto() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9CapMutoColumn), Me.dt740_696.P9CapMutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The column object is looked up on dt740_696 twice in each call, once for the
                ' cell value and once for its name. If either lookup is edited to point at another
                ' column, the value and the name that SetField receives no longer describe the
                ' same field.
                SetField(Me.Item(Me.dt740_696.P9CapMutoColumn), Value, Me.dt740_696.P9CapMutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P9CapMuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9CapMutoColumn), Me.dt740_696.P9CapMutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The P9 Decimal amounts from P9IntPagati to P9Ali all share one shape: a getter that
        ''' passes False, a setter, and a flagged read-only overload. A new amount needs all three,
        ''' naming the same column in each, to behave like its neighbours.
        ''' </summary>
        Public Property P9SpRistr() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9SpRistrColumn), Me.dt740_696.P9SpRistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P9SpRistrColumn), Value, Me.dt740_696.P9SpRistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P9SpRistr(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Every flagged overload in this class hands bolNegative to its helper unchanged
                ' and never tests it. What the flag means is decided entirely in GetFieldDec or
                ' GetFieldlong.
                Return GetFieldDec(Me.Item(Me.dt740_696.P9SpRistrColumn), Me.dt740_696.P9SpRistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P9SpAnniPrec() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9SpAnniPrecColumn), Me.dt740_696.P9SpAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P9SpAnniPrecColumn), Value, Me.dt740_696.P9SpAnniPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P9SpAnniPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9SpAnniPrecColumn), Me.dt740_696.P9SpAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total is stored like any other column, and no accessor here recomputes it from the
        ''' P9 amounts. Code that changes those amounts has to write the total as well.
        ''' </summary>
        Public Property P9TotInt() As Decimal
            Get
                ' Suppose P9IntPagati goes from 0 to 100 and nothing else is written. This getter
                ' still returns the total stored before the change, so a total read next to
                ' freshly edited amounts reflects the last explicit write of the total.
                Return GetFieldDec(Me.Item(Me.dt740_696.P9TotIntColumn), Me.dt740_696.P9TotIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The caller's figure is stored without any comparison to the P9 amounts, so a
                ' total that differs from their sum is accepted as it stands.
                SetField(Me.Item(Me.dt740_696.P9TotIntColumn), Value, Me.dt740_696.P9TotIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P9TotInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9TotIntColumn), Me.dt740_696.P9TotIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P9Oneri() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9OneriColumn), Me.dt740_696.P9OneriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P9OneriColumn), Value, Me.dt740_696.P9OneriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P9Oneri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9OneriColumn), Me.dt740_696.P9OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P9Ali() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9AliColumn), Me.dt740_696.P9AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P9AliColumn), Value, Me.dt740_696.P9AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P9Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P9AliColumn), Me.dt740_696.P9AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The P10 amounts repeat the P9 shape, each reading and writing only its own P10 column.
        ''' No accessor here copies or compares values between the P9 and P10 groups.
        ''' </summary>
        Public Property P10IntPagati() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10IntPagatiColumn), Me.dt740_696.P10IntPagatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10IntPagatiColumn), Value, Me.dt740_696.P10IntPagatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10IntPagati(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10IntPagatiColumn), Me.dt740_696.P10IntPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P10CapMuto() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10CapMutoColumn), Me.dt740_696.P10CapMutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10CapMutoColumn), Value, Me.dt740_696.P10CapMutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10CapMuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10CapMutoColumn), Me.dt740_696.P10CapMutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P10SpRistr() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10SpRistrColumn), Me.dt740_696.P10SpRistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10SpRistrColumn), Value, Me.dt740_696.P10SpRistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10SpRistr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10SpRistrColumn), Me.dt740_696.P10SpRistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P10SpAnniPrec() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10SpAnniPrecColumn), Me.dt740_696.P10SpAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10SpAnniPrecColumn), Value, Me.dt740_696.P10SpAnniPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10SpAnniPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10SpAnniPrecColumn), Me.dt740_696.P10SpAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P10CapRimb() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10CapRimbColumn), Me.dt740_696.P10CapRimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10CapRimbColumn), Value, Me.dt740_696.P10CapRimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10CapRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10CapRimbColumn), Me.dt740_696.P10CapRimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like every Decimal amount here, this one stores exactly what the setter receives.
        ''' Nothing ties it to P10CapRimb or P10CapMuto.
        ''' </summary>
        Public Property P10CapNewMutuo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10CapNewMutuoColumn), Me.dt740_696.P10CapNewMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10CapNewMutuoColumn), Value, Me.dt740_696.P10CapNewMutuoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10CapNewMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10CapNewMutuoColumn), Me.dt740_696.P10CapNewMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P10Oneri() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10OneriColumn), Me.dt740_696.P10OneriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10OneriColumn), Value, Me.dt740_696.P10OneriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10Oneri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10OneriColumn), Me.dt740_696.P10OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CalcP10 follows the same Short path as CalcP9 and P8_NumIns, with only a getter and a
        ''' setter. A caller cannot pass a flag to it.
        ''' </summary>
        Public Property CalcP10() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt740_696.CalcP10Column), Me.dt740_696.CalcP10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(Me.dt740_696.CalcP10Column), Value, Me.dt740_696.CalcP10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with P9TotInt, this total is written only when it is set explicitly. Changing the P10
        ''' amounts leaves it as it was.
        ''' </summary>
        Public Property P10TotInt() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10TotIntColumn), Me.dt740_696.P10TotIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10TotIntColumn), Value, Me.dt740_696.P10TotIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10TotInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10TotIntColumn), Me.dt740_696.P10TotIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P10Ali is stored beside P10TotInt but is read and written on its own column. This getter
        ''' does no arithmetic with any other column.
        ''' </summary>
        Public Property P10Ali() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10AliColumn), Me.dt740_696.P10AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10AliColumn), Value, Me.dt740_696.P10AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10AliColumn), Me.dt740_696.P10AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P10Calc is a Long column separate from the Short CalcP10. Writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property P10Calc() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_696.P10CalcColumn), Me.dt740_696.P10CalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A caller with Option Strict Off may assign a Decimal such as 12.5. The
                ' conversion to Long happens before this setter runs and uses banker's rounding,
                ' so 12 is stored, and 13.5 would become 14.
                SetField(Me.Item(Me.dt740_696.P10CalcColumn), Value, Me.dt740_696.P10CalcColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_696.P10CalcColumn), Me.dt740_696.P10CalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P10Det() As Long
            Get
                ' Like the other Long fields, this getter passes False to GetFieldlong, so P10Det
                ' and P10Det(False) return the same value.
                Return GetFieldlong(Me.Item(Me.dt740_696.P10DetColumn), Me.dt740_696.P10DetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt740_696.P10DetColumn), Value, Me.dt740_696.P10DetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10Det(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt740_696.P10DetColumn), Me.dt740_696.P10DetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The P10B amounts have their own columns, apart from P10IntPagati and P10CapMuto. Writing
        ''' to one group leaves the other unchanged.
        ''' </summary>
        Public Property P10BIntPagati() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10BIntPagatiColumn), Me.dt740_696.P10BIntPagatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt740_696.P10BIntPagatiColumn), Value, Me.dt740_696.P10BIntPagatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P10BIntPagati(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10BIntPagatiColumn), Me.dt740_696.P10BIntPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P10BCapMuto() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt740_696.P10BCapMutoColumn), Me.dt740_696.P10BCapMutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This accessor does no rounding or scale change. A value such as 1500.125 reaches
                ' SetField with all its digits, and whatever the column then keeps is decided
                ' further down.
                SetField(Me.Item(Me.dt740_696.P10BCapMutoColumn), Value, Me.dt740_696.P10BCapMutoColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
