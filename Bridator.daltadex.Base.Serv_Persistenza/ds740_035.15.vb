Option Strict Off
Option Explicit On

Partial Public Class ds740_035
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_035Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each column gets a read/write property plus a read-only overload taking bolNegative. The
        ''' parameterless getter passes False, so S8Ill_2_CP and S8Ill_2_CP(False) always return the
        ''' same value.
        ''' </summary>
        Public Property S8Ill_2_CP() As Long
            Get
                ' The column object and its ColumnName must name the same column. If a copied
                ' accessor keeps one stale reference, the value is read from one column and
                ' reported under another's name.
                Return Me.GetFieldlong(Me(dt740_035.S8Ill_2_CPColumn), dt740_035.S8Ill_2_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column's current value goes in ahead of the new one. Keep the value's column
                ' and the name's column the same, as in the getter.
                Me.SetField(Of Long)(Me(dt740_035.S8Ill_2_CPColumn), Value, dt740_035.S8Ill_2_CPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only by design: the flag only changes how a value is read, so writes always go
        ''' through the parameterless property. bolNegative is passed to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property S8Ill_2_CP(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload reads the same cell as the property above and differs only in the
                ' third argument. If the cell holds DBNull, the row indexer returns DBNull.Value,
                ' and what that turns into is up to GetFieldlong; this accessor substitutes
                ' nothing.
                Return Me.GetFieldlong(Me(dt740_035.S8Ill_2_CPColumn), dt740_035.S8Ill_2_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as S8Ill_2_CP. Getter, setter and overload must all use the
        ''' TotPerditeAut_2_CP column.
        ''' </summary>
        Public Property TotPerditeAut_2_CP() As Long
            Get
                ' dt740_035 has no Me here, but inside the row class it resolves to the same row
                ' member that the other partial file reaches through Me.dt740_035, so both files
                ' address the same columns.
                Return Me.GetFieldlong(Me(dt740_035.TotPerditeAut_2_CPColumn), dt740_035.TotPerditeAut_2_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Of Long fixes SetField's type argument instead of letting it be inferred from
                ' the Object returned by the indexer and the Long Value. The current value is read
                ' before SetField is called, so on a deleted row the indexer throws and SetField
                ' never runs.
                Me.SetField(Of Long)(Me(dt740_035.TotPerditeAut_2_CPColumn), Value, dt740_035.TotPerditeAut_2_CPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload keeps no state of its own: each call passes its flag straight through.
        ''' Calls with True and False can therefore be mixed on one row in any order as far as this
        ''' accessor goes.
        ''' </summary>
        Public ReadOnly Property TotPerditeAut_2_CP(ByVal bolNegative As Boolean) As Long
            Get
                ' Example: after TotPerditeAut_2_CP = 300, a call with True passes the cell's
                ' current value and True to GetFieldlong. Whether 300 comes back unchanged or with
                ' another sign is decided there, not here.
                Return Me.GetFieldlong(Me(dt740_035.TotPerditeAut_2_CPColumn), dt740_035.TotPerditeAut_2_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Groups _3, _4 and _5 each hold the same five columns in the same order: LMAut, S8,
        ''' PerdIllAut, S8Ill, TotPerditeAut. A new column in one group normally means matching
        ''' accessors in the others.
        ''' </summary>
        Public Property LMAut_3_CP() As Long
            Get
                ' Under Option Strict Off the Object from Me(...) goes to GetFieldlong without a
                ' cast. If that parameter is narrower than Object, the conversion happens, and can
                ' fail, at run time rather than at compile time.
                Return Me.GetFieldlong(Me(dt740_035.LMAut_3_CPColumn), dt740_035.LMAut_3_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each _3 setter passes only its own column, and the accessors keep no link
                ' between the five _3 columns. Writing one of them leaves the other four as they
                ' were.
                Me.SetField(Of Long)(Me(dt740_035.LMAut_3_CPColumn), Value, dt740_035.LMAut_3_CPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every overload here, this returns the parameterless getter's result when
        ''' bolNegative is False.
        ''' </summary>
        Public ReadOnly Property LMAut_3_CP(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) throws ArgumentException for a DataColumn that belongs to another
                ' table. These accessors work only while dt740_035 is this row's own table.
                Return Me.GetFieldlong(Me(dt740_035.LMAut_3_CPColumn), dt740_035.LMAut_3_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter does not read through the overload, and the overload does not read through
        ''' the getter: both call GetFieldlong directly. Changing how one form reads leaves the
        ''' other as it is.
        ''' </summary>
        Public Property S8_3_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8_3_CPColumn), dt740_035.S8_3_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Example: setting S8_3_CP to 1200 while the cell holds 0 calls SetField(Of Long)
                ' with the Object 0, the Long 1200 and the column's ColumnName, so SetField
                ' receives both the old and the new value.
                Me.SetField(Of Long)(Me(dt740_035.S8_3_CPColumn), Value, dt740_035.S8_3_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8_3_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8_3_CPColumn), dt740_035.S8_3_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property name matches its column field one to one: PerdIllAut_3_CP uses
        ''' PerdIllAut_3_CPColumn. Searching on the property name therefore finds every column
        ''' reference it makes.
        ''' </summary>
        Public Property PerdIllAut_3_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.PerdIllAut_3_CPColumn), dt740_035.PerdIllAut_3_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value already arrives as a Long, which matches the Of Long type argument, so
                ' this call does no narrowing. The setter checks no range itself.
                Me.SetField(Of Long)(Me(dt740_035.PerdIllAut_3_CPColumn), Value, dt740_035.PerdIllAut_3_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdIllAut_3_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.PerdIllAut_3_CPColumn), dt740_035.PerdIllAut_3_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S8Ill_3_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8Ill_3_CPColumn), dt740_035.S8Ill_3_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.S8Ill_3_CPColumn), Value, dt740_035.S8Ill_3_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8Ill_3_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8Ill_3_CPColumn), dt740_035.S8Ill_3_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotPerditeAut_3_CP is stored, not summed. The getter reads its own cell and never adds
        ''' S8_3_CP, S8Ill_3_CP or any other column of the group.
        ''' </summary>
        Public Property TotPerditeAut_3_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.TotPerditeAut_3_CPColumn), dt740_035.TotPerditeAut_3_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.TotPerditeAut_3_CPColumn), Value, dt740_035.TotPerditeAut_3_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerditeAut_3_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.TotPerditeAut_3_CPColumn), dt740_035.TotPerditeAut_3_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _4 group repeats the _3 accessors with only the suffix changed. Check that every
        ''' column reference in a copied block carries the new suffix.
        ''' </summary>
        Public Property LMAut_4_CP() As Long
            Get
                ' The getter adds no default of its own. A cell that was never set is handed to
                ' GetFieldlong as the row holds it.
                Return Me.GetFieldlong(Me(dt740_035.LMAut_4_CPColumn), dt740_035.LMAut_4_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.LMAut_4_CPColumn), Value, dt740_035.LMAut_4_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LMAut_4_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.LMAut_4_CPColumn), dt740_035.LMAut_4_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S8_4_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8_4_CPColumn), dt740_035.S8_4_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.S8_4_CPColumn), Value, dt740_035.S8_4_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8_4_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8_4_CPColumn), dt740_035.S8_4_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdIllAut_4_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.PerdIllAut_4_CPColumn), dt740_035.PerdIllAut_4_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.PerdIllAut_4_CPColumn), Value, dt740_035.PerdIllAut_4_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdIllAut_4_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.PerdIllAut_4_CPColumn), dt740_035.PerdIllAut_4_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S8Ill_4_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8Ill_4_CPColumn), dt740_035.S8Ill_4_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.S8Ill_4_CPColumn), Value, dt740_035.S8Ill_4_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8Ill_4_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8Ill_4_CPColumn), dt740_035.S8Ill_4_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As in _3, the _4 total comes only from TotPerditeAut_4_CPColumn. Writing the other _4
        ''' columns through these setters does not change what this getter returns.
        ''' </summary>
        Public Property TotPerditeAut_4_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.TotPerditeAut_4_CPColumn), dt740_035.TotPerditeAut_4_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.TotPerditeAut_4_CPColumn), Value, dt740_035.TotPerditeAut_4_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerditeAut_4_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.TotPerditeAut_4_CPColumn), dt740_035.TotPerditeAut_4_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _5 group follows the same layout as _3 and _4.
        ''' </summary>
        Public Property LMAut_5_CP() As Long
            Get
                ' These amounts are Long, so they span roughly minus to plus 9.2 quintillion. The
                ' Short limit of -32768 through 32767 that holds for the NumMod counters does not
                ' apply here.
                Return Me.GetFieldlong(Me(dt740_035.LMAut_5_CPColumn), dt740_035.LMAut_5_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.LMAut_5_CPColumn), Value, dt740_035.LMAut_5_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LMAut_5_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.LMAut_5_CPColumn), dt740_035.LMAut_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The cell is read on every call and nothing is cached in the property. A value changed
        ''' through SetField, or directly through the DataRow, is seen by the next read.
        ''' </summary>
        Public Property S8_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8_5_CPColumn), dt740_035.S8_5_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.S8_5_CPColumn), Value, dt740_035.S8_5_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8_5_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8_5_CPColumn), dt740_035.S8_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The row is read and written here without any locking. Access to the same row from
        ''' several threads is not coordinated by these accessors.
        ''' </summary>
        Public Property PerdIllAut_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.PerdIllAut_5_CPColumn), dt740_035.PerdIllAut_5_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.PerdIllAut_5_CPColumn), Value, dt740_035.PerdIllAut_5_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdIllAut_5_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.PerdIllAut_5_CPColumn), dt740_035.PerdIllAut_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S8Ill_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8Ill_5_CPColumn), dt740_035.S8Ill_5_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.S8Ill_5_CPColumn), Value, dt740_035.S8Ill_5_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8Ill_5_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.S8Ill_5_CPColumn), dt740_035.S8Ill_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with _3 and _4, this total is read from its own cell. Setting PerdIllAut_5_CP or
        ''' S8Ill_5_CP through these setters leaves it as it is.
        ''' </summary>
        Public Property TotPerditeAut_5_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.TotPerditeAut_5_CPColumn), dt740_035.TotPerditeAut_5_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.TotPerditeAut_5_CPColumn), Value, dt740_035.TotPerditeAut_5_CPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last member of the numbered groups. The NoLimit columns that follow carry no
        ''' group number but keep the same triple.
        ''' </summary>
        Public ReadOnly Property TotPerditeAut_5_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.TotPerditeAut_5_CPColumn), dt740_035.TotPerditeAut_5_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The NoLimit columns use the same getter, setter and overload triple as the numbered
        ''' groups.
        ''' </summary>
        Public Property NoLimitF_CP() As Long
            Get
                ' NoLimitF_CP and NoLimitG_CP differ only in the column they name. Neither
                ' accessor reads or writes the other's cell.
                Return Me.GetFieldlong(Me(dt740_035.NoLimitF_CPColumn), dt740_035.NoLimitF_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.NoLimitF_CPColumn), Value, dt740_035.NoLimitF_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NoLimitF_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.NoLimitF_CPColumn), dt740_035.NoLimitF_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NoLimitG_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.NoLimitG_CPColumn), dt740_035.NoLimitG_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every setter in this file, this one passes the cell's current value ahead
                ' of Value, so SetField always receives the old and new amounts together with the
                ' column's ColumnName.
                Me.SetField(Of Long)(Me(dt740_035.NoLimitG_CPColumn), Value, dt740_035.NoLimitG_CPColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NoLimitG_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.NoLimitG_CPColumn), dt740_035.NoLimitG_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ContOrd is part of this column's name. Both references below must use
        ''' NoLimitHContOrd_CPColumn, not the NoLimitG column above.
        ''' </summary>
        Public Property NoLimitHContOrd_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.NoLimitHContOrd_CPColumn), dt740_035.NoLimitHContOrd_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.NoLimitHContOrd_CPColumn), Value, dt740_035.NoLimitHContOrd_CPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With the getter, the setter and this overload, NoLimitHContOrd_CPColumn appears six
        ''' times in all, two per accessor. All six must stay on that column.
        ''' </summary>
        Public ReadOnly Property NoLimitHContOrd_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.NoLimitHContOrd_CPColumn), dt740_035.NoLimitHContOrd_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdPartRHContOrd_CP is read and written only through its own column. No accessor here
        ''' derives it from NoLimitHContOrd_CP.
        ''' </summary>
        Public Property PerdPartRHContOrd_CP() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.PerdPartRHContOrd_CPColumn), dt740_035.PerdPartRHContOrd_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_035.PerdPartRHContOrd_CPColumn), Value, dt740_035.PerdPartRHContOrd_CPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PerdPartRHContOrd_CP keeps the full triple, unlike ReddLM36_Impr_CP below, so signed
        ''' reads of this column go through this overload.
        ''' </summary>
        Public ReadOnly Property PerdPartRHContOrd_CP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_035.PerdPartRHContOrd_CPColumn), dt740_035.PerdPartRHContOrd_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other columns, this one has only the parameterless property, so its reads
        ''' always pass False to GetFieldlong. Code that needs the flag for this column has no
        ''' overload to call.
        ''' </summary>
        Public Property ReddLM36_Impr_CP() As Long
            Get
                ' The same column object and name pairing applies here as in every other accessor.
                Return Me.GetFieldlong(Me(dt740_035.ReddLM36_Impr_CPColumn), dt740_035.ReddLM36_Impr_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has the same form as the others: current cell, new Long Value,
                ' ColumnName. Adding a signed read for this column would mean copying the
                ' read-only block used elsewhere, with ReddLM36_Impr_CPColumn named twice in it.
                Me.SetField(Of Long)(Me(dt740_035.ReddLM36_Impr_CPColumn), Value, dt740_035.ReddLM36_Impr_CPColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
