Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
    Inherits DataSetBase

    Partial Public Class _740_009Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only a read-only form of P28c3 appears in this file. The caller decides whether a
        ''' negative stored amount is accepted.
        ''' </summary>
        Public ReadOnly Property P28c3(bolNegative As Boolean) As Int64
            Get
                ' Both the cell passed as the first argument and the name passed as the second
                ' come from P28c3Column. If this line is copied for another column, both
                ' references must change together, or GetFieldlong would get the value of one
                ' column with the name of another.
                Return Me.GetFieldlong(Me(Me.dt740_009.P28c3Column), Me.dt740_009.P28c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Amount fields come in pairs. This parameterless property reads with negatives not
        ''' allowed and is the only form that can write. The overload taking bolNegative reads the
        ''' same column with the caller's choice.
        ''' </summary>
        Public Property P29c1() As Int64
            Get
                ' False is passed explicitly, so P29c1 and P29c1(False) always read the column the
                ' same way.
                Return Me.GetFieldlong(Me(Me.dt740_009.P29c1Column), Me.dt740_009.P29c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                ' The write lands in the same column the bolNegative overload reads, so both forms
                ' see the new value at once.
                Me.SetField(Me(Me.dt740_009.P29c1Column), value, Me.dt740_009.P29c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared ReadOnly, so assigning through P29c1(True) or P29c1(False) does not compile.
        ''' Writes can only go through the parameterless P29c1, and the flag affects reading only.
        ''' </summary>
        Public ReadOnly Property P29c1(bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is passed unchanged to GetFieldlong. With False this call is
                ' identical to the parameterless getter, so the two forms differ only when True is
                ' passed.
                Return Me.GetFieldlong(Me(Me.dt740_009.P29c1Column), Me.dt740_009.P29c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P29c2 has the same shape as P29c1: a read/write property whose getter fixes the flag at
        ''' False, and a read-only overload that takes the flag from the caller.
        ''' </summary>
        Public Property P29c2() As Int64
            Get
                ' The flag is fixed at False here, the same call that P29c2(False) makes.
                Return Me.GetFieldlong(Me(Me.dt740_009.P29c2Column), Me.dt740_009.P29c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                ' No list or range check comes before this write, unlike the P26Cod and P27SogCar
                ' setters. Any Int64, including zero and negative values, is passed to SetField as
                ' given.
                Me.SetField(Me(Me.dt740_009.P29c2Column), value, Me.dt740_009.P29c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter on this overload, so a write must use P29c2 without arguments.
        ''' </summary>
        Public ReadOnly Property P29c2(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P29c2Column), Me.dt740_009.P29c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P29c3 is the third column of the P29 group. Each of the three properties reads and
        ''' writes only its own column.
        ''' </summary>
        Public Property P29c3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P29c3Column), Me.dt740_009.P29c3Column.ColumnName, False)
            End Get
            Set(value As Int64)
                ' Writing P29c3 leaves P29c1 and P29c2 unchanged, because nothing in this class
                ' links the three columns.
                Me.SetField(Me(Me.dt740_009.P29c3Column), value, Me.dt740_009.P29c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P29c3(bolNegative As Boolean) As Int64
            Get
                ' The same column as P29c3(), read with the caller's flag.
                Return Me.GetFieldlong(Me(Me.dt740_009.P29c3Column), Me.dt740_009.P29c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P30c1 to P30c3 repeat the P29 pattern on their own columns. Each property makes its own
        ''' GetFieldlong call, so a change to how one group is read must be copied by hand to every
        ''' other property that should follow it.
        ''' </summary>
        Public Property P30c1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P30c1Column), Me.dt740_009.P30c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                ' The value is stored exactly as received. No other column, whether a P30 sibling
                ' or a total, is recalculated here.
                Me.SetField(Me(Me.dt740_009.P30c1Column), value, Me.dt740_009.P30c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P30c1(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P30c1Column), Me.dt740_009.P30c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P30c2 follows the same pair pattern: the default read passes False, and the overload is
        ''' read-only.
        ''' </summary>
        Public Property P30c2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P30c2Column), Me.dt740_009.P30c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P30c2Column), value, Me.dt740_009.P30c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P30c2(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P30c2Column), Me.dt740_009.P30c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the P30 group. Its setter, like the others, performs no validation.
        ''' </summary>
        Public Property P30c3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P30c3Column), Me.dt740_009.P30c3Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P30c3Column), value, Me.dt740_009.P30c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P30c3(bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is forwarded to GetFieldlong, and the column is the one read
                ' by P30c3().
                Return Me.GetFieldlong(Me(Me.dt740_009.P30c3Column), Me.dt740_009.P30c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Held as Int64 and read exactly like the amounts, so it also has the bolNegative
        ''' overload. The default read passes False, as the amounts do.
        ''' </summary>
        Public Property NumIns_P32() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P32Column), Me.dt740_009.NumIns_P32Column.ColumnName, False)
            End Get
            Set(value As Int64)
                ' No check is applied, so a count of 0 or a negative count is written as given.
                Me.SetField(Me(Me.dt740_009.NumIns_P32Column), value, Me.dt740_009.NumIns_P32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_P32(bolNegative As Boolean) As Int64
            Get
                ' The same column as NumIns_P32(), read with the caller's flag instead of the
                ' fixed False.
                Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P32Column), Me.dt740_009.NumIns_P32Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text field read through GetFieldString, so it has no bolNegative overload. This property
        ''' checks no format on the stored text.
        ''' </summary>
        Public Property P32DatStipSon() As String
            Get
                ' GetFieldString takes only the cell and the column name, so text comes back
                ' without the flag handling that the numeric reads have.
                Return Me.GetFieldString(Me(Me.dt740_009.P32DatStipSonColumn), Me.dt740_009.P32DatStipSonColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_009.P32DatStipSonColumn), value, Me.dt740_009.P32DatStipSonColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P32SpesaManSon, P32SpesaSon, P32IntSon, P32SpesaMan, P32Spesa and P32Int each map to
        ''' their own column. Each uses the same pair of a writable property that reads with False
        ''' and a read-only overload that takes the flag.
        ''' </summary>
        Public Property P32SpesaManSon() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32SpesaManSonColumn), Me.dt740_009.P32SpesaManSonColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                ' Only P32SpesaManSonColumn is written. P32Tot, and any other P32 column, is left
                ' as it was.
                Me.SetField(Me(Me.dt740_009.P32SpesaManSonColumn), value, Me.dt740_009.P32SpesaManSonColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32SpesaManSon(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32SpesaManSonColumn), Me.dt740_009.P32SpesaManSonColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as P32SpesaManSon, on its own column.
        ''' </summary>
        Public Property P32SpesaSon() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32SpesaSonColumn), Me.dt740_009.P32SpesaSonColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P32SpesaSonColumn), value, Me.dt740_009.P32SpesaSonColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32SpesaSon(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32SpesaSonColumn), Me.dt740_009.P32SpesaSonColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern again. Its value is independent of P32Int, which uses a different column.
        ''' </summary>
        Public Property P32IntSon() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32IntSonColumn), Me.dt740_009.P32IntSonColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P32IntSonColumn), value, Me.dt740_009.P32IntSonColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32IntSon(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32IntSonColumn), Me.dt740_009.P32IntSonColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writable form of P32SpesaMan. Reads fix the flag at False.
        ''' </summary>
        Public Property P32SpesaMan() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32SpesaManColumn), Me.dt740_009.P32SpesaManColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P32SpesaManColumn), value, Me.dt740_009.P32SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32SpesaMan(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32SpesaManColumn), Me.dt740_009.P32SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writable form of P32Spesa. Its setter does not update P32Tot.
        ''' </summary>
        Public Property P32Spesa() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32SpesaColumn), Me.dt740_009.P32SpesaColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P32SpesaColumn), value, Me.dt740_009.P32SpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32Spesa(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32SpesaColumn), Me.dt740_009.P32SpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writable form of P32Int, with the same read and write calls as the other P32 amounts.
        ''' </summary>
        Public Property P32Int() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32IntColumn), Me.dt740_009.P32IntColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P32IntColumn), value, Me.dt740_009.P32IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32Int(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32IntColumn), Me.dt740_009.P32IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total is stored like any other field. Setting P32SpesaSon, P32SpesaManSon, P32Spesa,
        ''' P32Int or the others never updates it here, so if it must match them, the caller has to
        ''' write it too.
        ''' </summary>
        Public Property P32Tot() As Int64
            Get
                ' The stored total is returned, not a sum of the parts. For example, if P32Spesa
                ' is set to 100 and P32Int to 50 and P32Tot is never written, this getter still
                ' returns whatever total was stored before, not 150.
                Return Me.GetFieldlong(Me(Me.dt740_009.P32TotColumn), Me.dt740_009.P32TotColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P32TotColumn), value, Me.dt740_009.P32TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32Tot(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P32TotColumn), Me.dt740_009.P32TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P33Restituite and P33Residuo each have their own column, with the usual writable
        ''' property and read-only flagged overload.
        ''' </summary>
        Public Property P33Restituite() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P33RestituiteColumn), Me.dt740_009.P33RestituiteColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P33RestituiteColumn), value, Me.dt740_009.P33RestituiteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P33Restituite(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P33RestituiteColumn), Me.dt740_009.P33RestituiteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P33Residuo() As Int64
            Get
                ' The default read passes False, matching P33Residuo(False).
                Return Me.GetFieldlong(Me(Me.dt740_009.P33ResiduoColumn), Me.dt740_009.P33ResiduoColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P33ResiduoColumn), value, Me.dt740_009.P33ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P33Residuo(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P33ResiduoColumn), Me.dt740_009.P33ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Likewise P33Totale is its own column. Writing P33Restituite or P33Residuo leaves it
        ''' unchanged.
        ''' </summary>
        Public Property P33Totale() As Int64
            Get
                ' This is a separate stored value. For example, setting P33Restituite to 300 and
                ' P33Residuo to 200 leaves this getter returning the last value written to
                ' P33Totale, not 500.
                Return Me.GetFieldlong(Me(Me.dt740_009.P33TotaleColumn), Me.dt740_009.P33TotaleColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P33TotaleColumn), value, Me.dt740_009.P33TotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P33Totale(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P33TotaleColumn), Me.dt740_009.P33TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumIns_P34 is Int64, while NumIns_P26 is Short. A value above 32767 fits in this column,
        ''' but the same value would overflow a Short when it is converted for NumIns_P26.
        ''' </summary>
        Public Property NumIns_P34() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P34Column), Me.dt740_009.NumIns_P34Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.NumIns_P34Column), value, Me.dt740_009.NumIns_P34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_P34(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P34Column), Me.dt740_009.NumIns_P34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Kept as String rather than Int64, so this property does no numeric conversion on the way
        ''' in or out. It reads through GetFieldString, which takes no negative flag, so there is no
        ''' bolNegative overload.
        ''' </summary>
        Public Property P34ParIva() As String
            Get
                ' Because the value is returned as a String, leading zeros in stored text such as
                ' "00123" are kept, which a numeric column would lose.
                Return Me.GetFieldString(Me(Me.dt740_009.P34ParIvaColumn), Me.dt740_009.P34ParIvaColumn.ColumnName)
            End Get
            Set(value As String)
                ' Any string, including an empty one, is written as given. No length or digit
                ' check is made here.
                Me.SetField(Me(Me.dt740_009.P34ParIvaColumn), value, Me.dt740_009.P34ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amounts are whole Int64 values. Any fractional figure has to be rounded by the caller
        ''' before it is set.
        ''' </summary>
        Public Property P34Imp() As Int64
            Get
                ' The flag is fixed at False, the same call as P34Imp(False).
                Return Me.GetFieldlong(Me(Me.dt740_009.P34ImpColumn), Me.dt740_009.P34ImpColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P34ImpColumn), value, Me.dt740_009.P34ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P34Imp(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P34ImpColumn), Me.dt740_009.P34ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P34Deduzione is its own column. Writing P34Imp does not adjust it, and writing it does
        ''' not adjust P34RL34.
        ''' </summary>
        Public Property P34Deduzione() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P34DeduzioneColumn), Me.dt740_009.P34DeduzioneColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P34DeduzioneColumn), value, Me.dt740_009.P34DeduzioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P34Deduzione(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P34DeduzioneColumn), Me.dt740_009.P34DeduzioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P34RL34 is read and written like the other amounts. Any relation it should have with
        ''' P34Imp or P34Deduzione is not maintained by this class.
        ''' </summary>
        Public Property P34RL34() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P34RL34Column), Me.dt740_009.P34RL34Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt740_009.P34RL34Column), value, Me.dt740_009.P34RL34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P34RL34(bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is forwarded unchanged, and the column is the same one read by
                ' P34RL34().
                Return Me.GetFieldlong(Me(Me.dt740_009.P34RL34Column), Me.dt740_009.P34RL34Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
