Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_110
    Inherits DataSetBase

    Partial Public Class _740_110Row
        Inherits DataRowBase

        ''' <summary>
        ''' Text code of the row. Reads and writes go through the base helpers instead of the raw
        ''' indexer, so the same handling applies to this column as to the decimal ones.
        ''' </summary>
        Public Property BarCon() As String
            Get
                ' Me.Item(column) returns the current version of the field. On a deleted row the
                ' indexer throws before the helper is reached.
                Return Me.GetFieldString(Me.Item(Me.dt740_110.BarConColumn), Me.dt740_110.BarConColumn.ColumnName)
            End Get
            Set(Value As String)
                ' The current value is read first and passed in with the new value and the column
                ' name. Because of that read, a write also fails on a deleted row.
                Me.SetField(Me.Item(Me.dt740_110.BarConColumn), Value, Me.dt740_110.BarConColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Parameterless form of PerPar. It always passes False as the flag, so it returns the same
        ''' value as PerPar(False).
        ''' </summary>
        Public Property PerPar() As Decimal
            Get
                ' False is a literal here, so any sign handling GetFieldDec applies when the flag
                ' is True cannot be reached through this form. Callers who need it use the
                ' overload below. Changing this literal would change every plain read of PerPar.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.PerParColumn), Me.dt740_110.PerParColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' Value is a Decimal, a value type, so this setter can never write DBNull to the
                ' column.
                Me.SetField(Me.Item(Me.dt740_110.PerParColumn), Value, Me.dt740_110.PerParColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload told apart by its Boolean parameter. VB resolves PerPar and PerPar(x)
        ''' by argument count, so both forms share one name. The flag goes to GetFieldDec unchanged;
        ''' there is no setter taking a flag.
        ''' </summary>
        Public ReadOnly Property PerPar(bolNegative As Boolean) As Decimal
            Get
                ' Both forms read the same column and pass the same name, so PerPar and
                ' PerPar(bolNegative) can differ only through what GetFieldDec does with the flag.
                ' An assignment such as row.PerPar(True) = 1D does not compile, because this
                ' overload is ReadOnly.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.PerParColumn), Me.dt740_110.PerParColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D1 to D5 each repeat four columns, suffixed D, C, _Agr and _Nor. Each follows the PerPar
        ''' pattern: a read/write property passing False, plus a read-only overload that forwards
        ''' the flag. A new column needs both forms.
        ''' </summary>
        Public Property D1D() As Decimal
            Get
                ' The column given to Item and the column whose name is passed must be the same
                ' one. If they differ, the value of one field reaches the helper under another
                ' field's name.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D1DColumn), Me.dt740_110.D1DColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' The arguments go in the order current value, new value, column name, as in the
                ' BarCon and PerPar setters. Assigning row.D1D = 12.5D hands SetField the value
                ' now held in D1DColumn, then 12.5, then that column's name.
                Me.SetField(Me.Item(Me.dt740_110.D1DColumn), Value, Me.dt740_110.D1DColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The compiler picks by argument count. row.D1D binds to the property above and
        ''' row.D1D(True) binds here. row.D1D(False) gives the same result as row.D1D, because the
        ''' two getters differ only in the Boolean they pass.
        ''' </summary>
        Public ReadOnly Property D1D(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D1DColumn), Me.dt740_110.D1DColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D1C reads and writes only D1CColumn, and D1D only D1DColumn. Setting one of them through
        ''' this class never touches the other.
        ''' </summary>
        Public Property D1C() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D1CColumn), Me.dt740_110.D1CColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' Item is evaluated before SetField is called. If that read throws, SetField never
                ' runs and the column keeps its old value.
                Me.SetField(Me.Item(Me.dt740_110.D1CColumn), Value, Me.dt740_110.D1CColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This getter only reads. It passes the stored value, the column name and the flag to
        ''' GetFieldDec and assigns nothing on the row.
        ''' </summary>
        Public ReadOnly Property D1C(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D1CColumn), Me.dt740_110.D1CColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _Agr and _Nor columns are handled exactly like the D and C ones; no extra conversion
        ''' or rounding happens in this class.
        ''' </summary>
        Public Property D1_Agr() As Decimal
            Get
                ' ColumnName is read from D1_AgrColumn on every call rather than stored in the
                ' row. If the table renames the column, the name reaching the helper follows
                ' without any edit here.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D1_AgrColumn), Me.dt740_110.D1_AgrColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' Writes to D1_Agr take no sign flag. Whatever the flagged getter does to a value
                ' happens only on the way out and is never applied on the way in.
                Me.SetField(Me.Item(Me.dt740_110.D1_AgrColumn), Value, Me.dt740_110.D1_AgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D1_Agr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D1_AgrColumn), Me.dt740_110.D1_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' To add a field after D1_Nor, copy the whole set: the read/write property and the
        ''' ReadOnly overload. Then replace every column reference in the getter, the setter and the
        ''' overload. Each of these accessors names its column twice.
        ''' </summary>
        Public Property D1_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D1_NorColumn), Me.dt740_110.D1_NorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D1_NorColumn), Value, Me.dt740_110.D1_NorColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' An overload added without a matching read/write property would leave the field readable
        ''' here but not writable.
        ''' </summary>
        Public ReadOnly Property D1_Nor(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D1_NorColumn), Me.dt740_110.D1_NorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same four-column layout as D1, for the D2 group; only the column objects differ.
        ''' </summary>
        Public Property D2D() As Decimal
            Get
                ' The table is reached through dt740_110 on each access and is not cached in a
                ' local. The column object is therefore looked up anew at every call.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D2DColumn), Me.dt740_110.D2DColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' A Decimal setter accepts any Decimal, including negatives and zero. Range rules,
                ' if any, are applied in SetField, not here.
                Me.SetField(Me.Item(Me.dt740_110.D2DColumn), Value, Me.dt740_110.D2DColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' row.D2D(True) and row.D2D(False) read the same stored field. Only the flag passed to
        ''' GetFieldDec differs between the two calls.
        ''' </summary>
        Public ReadOnly Property D2D(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D2DColumn), Me.dt740_110.D2DColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D2C() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D2CColumn), Me.dt740_110.D2CColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D2CColumn), Value, Me.dt740_110.D2CColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D2C(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D2CColumn), Me.dt740_110.D2CColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D2_Agr() As Decimal
            Get
                ' The D2_Agr getter passes its own column to Item and its own name. Copying it for
                ' a new field means changing both references.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D2_AgrColumn), Me.dt740_110.D2_AgrColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D2_AgrColumn), Value, Me.dt740_110.D2_AgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D2_Agr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D2_AgrColumn), Me.dt740_110.D2_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D2_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D2_NorColumn), Me.dt740_110.D2_NorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' Like every decimal setter in this class, this one passes the new value
                ' unchanged, with no rounding or sign change before SetField.
                Me.SetField(Me.Item(Me.dt740_110.D2_NorColumn), Value, Me.dt740_110.D2_NorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D2_Nor(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D2_NorColumn), Me.dt740_110.D2_NorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D3D() As Decimal
            Get
                ' Neither D3D getter assigns anything. In this class, the only write path to
                ' D3DColumn is the setter below.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D3DColumn), Me.dt740_110.D3DColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D3DColumn), Value, Me.dt740_110.D3DColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D3D(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D3DColumn), Me.dt740_110.D3DColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D3C() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D3CColumn), Me.dt740_110.D3CColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D3CColumn), Value, Me.dt740_110.D3CColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of D3C is useful when the caller needs a per-call choice: D3C(someFlag)
        ''' forwards whatever someFlag holds at that moment.
        ''' </summary>
        Public ReadOnly Property D3C(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D3CColumn), Me.dt740_110.D3CColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D3_Agr() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D3_AgrColumn), Me.dt740_110.D3_AgrColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D3_AgrColumn), Value, Me.dt740_110.D3_AgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D3_Agr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D3_AgrColumn), Me.dt740_110.D3_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D3_Nor, like the other _Nor fields, has the same two accessor forms and the same helper
        ''' calls as the D, C and _Agr fields.
        ''' </summary>
        Public Property D3_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D3_NorColumn), Me.dt740_110.D3_NorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D3_NorColumn), Value, Me.dt740_110.D3_NorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D3_Nor(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D3_NorColumn), Me.dt740_110.D3_NorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D4D() As Decimal
            Get
                ' D4D goes through the same base helper as every other decimal getter. Any change
                ' in how nulls or signs are treated in GetFieldDec reaches all of these fields at
                ' once.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D4DColumn), Me.dt740_110.D4DColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D4DColumn), Value, Me.dt740_110.D4DColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D4D(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D4DColumn), Me.dt740_110.D4DColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D4C() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D4CColumn), Me.dt740_110.D4CColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' The setter is the only place that writes D4CColumn. Code that must stay
                ' consistent across D4D and D4C has to set both, because neither setter updates
                ' the other.
                Me.SetField(Me.Item(Me.dt740_110.D4CColumn), Value, Me.dt740_110.D4CColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D4C(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D4CColumn), Me.dt740_110.D4CColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D4_Agr() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D4_AgrColumn), Me.dt740_110.D4_AgrColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D4_AgrColumn), Value, Me.dt740_110.D4_AgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D4_Agr(bolNegative As Boolean) As Decimal
            Get
                ' row.D4_Agr(x) can be used only on the right-hand side of an assignment. Only the
                ' parameterless D4_Agr can be assigned to.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D4_AgrColumn), Me.dt740_110.D4_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D4_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D4_NorColumn), Me.dt740_110.D4_NorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D4_NorColumn), Value, Me.dt740_110.D4_NorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D4_Nor(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D4_NorColumn), Me.dt740_110.D4_NorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D5D() As Decimal
            Get
                ' For D5D the pattern is unchanged: the literal False in the plain getter, the
                ' caller's flag in the overload, and the current value passed first to SetField.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D5DColumn), Me.dt740_110.D5DColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D5DColumn), Value, Me.dt740_110.D5DColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D5D(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D5DColumn), Me.dt740_110.D5DColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D5C() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D5CColumn), Me.dt740_110.D5CColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D5CColumn), Value, Me.dt740_110.D5CColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D5C(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D5CColumn), Me.dt740_110.D5CColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D5_Agr() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D5_AgrColumn), Me.dt740_110.D5_AgrColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' The same column object is used twice in this setter. Once it fetches the value
                ' being replaced, and once it supplies the name passed to SetField.
                Me.SetField(Me.Item(Me.dt740_110.D5_AgrColumn), Value, Me.dt740_110.D5_AgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D5_Agr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D5_AgrColumn), Me.dt740_110.D5_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D5_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D5_NorColumn), Me.dt740_110.D5_NorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D5_NorColumn), Value, Me.dt740_110.D5_NorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D5_Nor(bolNegative As Boolean) As Decimal
            Get
                ' Both D5_Nor getters pass the same value and name. Callers can switch between
                ' row.D5_Nor and row.D5_Nor(True) without any other change to their code.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D5_NorColumn), Me.dt740_110.D5_NorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D6 follows the same two-form pattern for each column it defines.
        ''' </summary>
        Public Property D6D() As Decimal
            Get
                ' D6D keeps the full two-form pattern: the plain getter passes False, and the
                ' overload forwards the caller's flag.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D6DColumn), Me.dt740_110.D6DColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_110.D6DColumn), Value, Me.dt740_110.D6DColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D6D(bolNegative As Boolean) As Decimal
            Get
                ' This overload can be called with any Boolean expression. row.D6D(amount < 0)
                ' passes the result of that comparison straight through as bolNegative.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D6DColumn), Me.dt740_110.D6DColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D6C() As Decimal
            Get
                ' D6C's plain getter passes False to GetFieldDec like every other parameterless
                ' decimal getter in this class.
                Return Me.GetFieldDec(Me.Item(Me.dt740_110.D6CColumn), Me.dt740_110.D6CColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' This setter reads D6CColumn through Item before writing. It therefore depends on
                ' the row being readable, just as the getter above does.
                Me.SetField(Me.Item(Me.dt740_110.D6CColumn), Value, Me.dt740_110.D6CColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
